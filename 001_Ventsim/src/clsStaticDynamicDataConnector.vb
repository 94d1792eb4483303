''' <summary>
''' Holds one set of run settings as public fields: a script file, output folder, prefix and name,
''' the sim* and opt* flags, a monitor record frequency, an exclude date and an output type. Clone,
''' the ToSaveString and FromSaveString pair, and the = and &lt;&gt; operators over two instances
''' work on these fields.
''' </summary>
Public Class clsStaticDynamicDataConnector
    Public scriptFile As String
    Public outputFolder As String
    Public outputPrefix As String
    Public outputName As String
    Public simAIR As Boolean
    Public simCON As Boolean
    Public simDPM As Boolean
    Public simGAS As Boolean
    Public simHEAT As Boolean
    Public simDUST As Boolean
    Public optResetModel As Boolean
    Public optOutOnlyIn As Boolean
    Public optNewWorksheet As Boolean
    Public optSummaryInput As Boolean
    Public optInterpolate As Boolean
    Public monitorRecordFreq As Integer
    Public excludeDate As Date
    Public outputType As Integer

    Public Function Clone() As clsStaticDynamicDataConnector

    End Function
    Public Function ToSaveString() As String


    End Function
    Public Sub FromSaveString(loadString As String)

    End Sub
    Public Shared Operator =(ByVal a As clsStaticDynamicDataConnector, ByVal b As clsStaticDynamicDataConnector) As Boolean

    End Operator

    Public Shared Operator <>(ByVal a As clsStaticDynamicDataConnector, ByVal b As clsStaticDynamicDataConnector) As Boolean

    End Operator


End Class
