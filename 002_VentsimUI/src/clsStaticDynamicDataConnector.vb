''' <summary>
''' Holds the settings for a script-driven data run: the script file, the output folder and naming,
''' which simulation types to include, several run options, a monitor recording frequency, an
''' exclusion date and an output type. Clone, ToSaveString, FromSaveString and the = operator each
''' handle every field one by one. A new field therefore has to be added to all four, and the save
''' and load methods must keep the same field order.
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
  Public excludeDate As DateTime

  Public outputType As Integer

  Public Function Clone() As clsStaticDynamicDataConnector

    ' Every field is a value type or an immutable string, so copying each one gives a copy that
    ' shares no changeable state with the original.
    Dim newClass As New clsStaticDynamicDataConnector

    newClass.outputType = Me.outputType

    newClass.scriptFile = Me.scriptFile
    newClass.outputFolder = Me.outputFolder
    newClass.outputPrefix = Me.outputPrefix
    newClass.outputName = Me.outputName

    newClass.simAIR = Me.simAIR
    newClass.simCON = Me.simCON
    newClass.simDPM = Me.simDPM
    newClass.simGAS = Me.simGAS
    newClass.simHEAT = Me.simHEAT
    newClass.simDUST = Me.simDUST

    newClass.optResetModel = Me.optResetModel
    newClass.optOutOnlyIn = Me.optOutOnlyIn
    newClass.optNewWorksheet = Me.optNewWorksheet
    newClass.optSummaryInput = Me.optSummaryInput

    newClass.optInterpolate = Me.optInterpolate
    newClass.monitorRecordFreq = Me.monitorRecordFreq
    newClass.excludeDate = Me.excludeDate


    Return newClass

  End Function

  Public Function ToSaveString() As String

    ' i counts the elements written, including the parent placeholder, and is used only to build
    ' the count prefix.
    Dim i As Integer = 0

    Dim totalString As String = ""
    totalString += i.ToString + "," : i += 1 'parent
    totalString += Me.outputType.ToString + "," : i += 1

    totalString += Me.scriptFile + "," : i += 1
    totalString += Me.outputFolder + "," : i += 1
    totalString += Me.outputPrefix + "," : i += 1
    totalString += Me.outputName + "," : i += 1

    totalString += Me.simAIR.ToString + "," : i += 1
    totalString += Me.simCON.ToString + "," : i += 1
    totalString += Me.simDPM.ToString + "," : i += 1
    totalString += Me.simGAS.ToString + "," : i += 1
    totalString += Me.simHEAT.ToString + "," : i += 1
    totalString += Me.simDUST.ToString + "," : i += 1

    totalString += Me.optResetModel.ToString + "," : i += 1
    totalString += Me.optOutOnlyIn.ToString + "," : i += 1
    totalString += Me.optNewWorksheet.ToString + "," : i += 1
    totalString += Me.optSummaryInput.ToString + "," : i += 1

    totalString += Me.optInterpolate.ToString + "," : i += 1
    totalString += Me.monitorRecordFreq.ToString + "," : i += 1
    ' Every element, this one included, ends with a comma, so splitting the result leaves one
    ' empty element after the date.
    totalString += Me.excludeDate.ToString + "," : i += 1


    ' After the 19 appends i is 19, and removing one leaves 18, the number of data fields. The
    ' string therefore begins "18,0," followed by outputType.
    i -= 1
    totalString = i.ToString + "," + totalString

    Return totalString

  End Function

  Public Sub FromSaveString(ByVal loadString As String)

    Dim stringSplit() As String
    ' The split gives the count at index 0, the placeholder at 1, the 18 fields at 2 through 19,
    ' and an empty element at 20.
    stringSplit = loadString.Split(","c)

    ' Element 0 (the count) and element 1 (the parent placeholder) are not read. Reading starts at
    ' index 2 and follows the write order one field at a time.
    Dim index As Integer = 2

    ' For a string beginning "18,0,3,", outputType becomes 3, and each later read moves one
    ' element on in write order.
    Me.outputType = CInt(stringSplit(index)) : index += 1

    Me.scriptFile = stringSplit(index) : index += 1
    Me.outputFolder = stringSplit(index) : index += 1
    Me.outputPrefix = stringSplit(index) : index += 1
    Me.outputName = stringSplit(index) : index += 1

    Me.simAIR = CBool(stringSplit(index)) : index += 1
    Me.simCON = CBool(stringSplit(index)) : index += 1
    Me.simDPM = CBool(stringSplit(index)) : index += 1
    Me.simGAS = CBool(stringSplit(index)) : index += 1
    Me.simHEAT = CBool(stringSplit(index)) : index += 1
    Me.simDUST = CBool(stringSplit(index)) : index += 1

    Me.optResetModel = CBool(stringSplit(index)) : index += 1
    Me.optOutOnlyIn = CBool(stringSplit(index)) : index += 1
    Me.optNewWorksheet = CBool(stringSplit(index)) : index += 1
    Me.optSummaryInput = CBool(stringSplit(index)) : index += 1

    Me.optInterpolate = CBool(stringSplit(index)) : index += 1
    Me.monitorRecordFreq = CInt(stringSplit(index)) : index += 1
    ' The count at index 0 is never checked, so a string with fewer than 20 elements throws an
    ' index exception partway through loading.
    Me.excludeDate = CDate(stringSplit(index)) : index += 1


  End Sub

  ''' <summary>
  ''' The operator used to test for equality
  ''' </summary>
  ''' <param name="a"></param>
  ''' <param name="b"></param>
  ''' <returns></returns>
  Public Shared Operator =(ByVal a As clsStaticDynamicDataConnector, ByVal b As clsStaticDynamicDataConnector) As Boolean

    ' Two Nothing references count as equal, and exactly one Nothing as unequal, before any field
    ' is read.
    If CObj(a) Is Nothing AndAlso CObj(b) Is Nothing Then Return True
    If CObj(a) Is Nothing OrElse CObj(b) Is Nothing Then Return False

    If a.outputType <> b.outputType Then Return False

    ' VB string comparison treats Nothing and an empty string as equal, so that difference alone
    ' does not make two settings unequal.
    If a.scriptFile <> b.scriptFile Then Return False
    If a.outputFolder <> b.outputFolder Then Return False
    If a.outputPrefix <> b.outputPrefix Then Return False
    If a.outputName <> b.outputName Then Return False

    If a.simAIR <> b.simAIR Then Return False
    If a.simCON <> b.simCON Then Return False
    If a.simDPM <> b.simDPM Then Return False
    If a.simGAS <> b.simGAS Then Return False
    If a.simHEAT <> b.simHEAT Then Return False
    If a.simDUST <> b.simDUST Then Return False

    If a.optResetModel <> b.optResetModel Then Return False
    If a.optOutOnlyIn <> b.optOutOnlyIn Then Return False
    If a.optNewWorksheet <> b.optNewWorksheet Then Return False
    If a.optSummaryInput <> b.optSummaryInput Then Return False

    If a.optInterpolate <> b.optInterpolate Then Return False
    If a.monitorRecordFreq <> b.monitorRecordFreq Then Return False
    If a.excludeDate <> b.excludeDate Then Return False

    Return True

  End Operator

  ''' <summary>
  ''' The operator used to test for inequality
  ''' </summary>
  ''' <param name="a"></param>
  ''' <param name="b"></param>
  ''' <returns></returns>
  Public Shared Operator <>(ByVal a As clsStaticDynamicDataConnector, ByVal b As clsStaticDynamicDataConnector) As Boolean
    ' Inequality is the negation of =, so it follows any change to that comparison.
    Return Not (a = b)
  End Operator

End Class
