Imports QualaTro

Namespace Global.VentsimObjects

    ''' <summary>
    ''' A fan of the fan library: its number, its place in the library and its data.
    ''' </summary>
    Partial Public Class Fan
        Public fanID As Integer
        Public location As VectorType
        Public fanData As New FanData
        Public diameter_m As Single
        ''' <summary>The diameter in the length unit the model shows.</summary>
        Public diameter As Single
        Public fanEfficiency As Single
        Public systemStaticPerc As Single
        ''' <summary>The lock the fans made by one import share.</summary>
        Public ReadOnly syncRoot As Object

        Public Sub New(id As Integer, location As VectorType, syncRoot As Object)
            Me.fanID = id
            Me.location = location
            Me.syncRoot = syncRoot
        End Sub

        ''' <summary>The speed, in percent, from the fan's data.</summary>
        Public ReadOnly Property lowSpeed As Single
            Get
                Return fanData.lowSpeed
            End Get
        End Property

        Public Function GetValueX() As Double
            Return location.x
        End Function

        Public Function GetValueY() As Double
            Return location.y
        End Function

        Public Function GetValueZ() As Double
            Return location.z
        End Function

        ''' <summary>
        ''' The curve points in a list of their own, so a caller may drop points without changing the fan.
        ''' </summary>
        Public Function GetCurvePoints() As List(Of FanPointType)
            Return New List(Of FanPointType)(fanData.curvePoints)
        End Function
    End Class

    ''' <summary>
    ''' What a fan's curve gives.
    ''' </summary>
    Public Enum FanCurveType
        PressureKPa
    End Enum

    ''' <summary>
    ''' Which side of a fan its inlet is on.
    ''' </summary>
    Public Class FanInlet
        Public isInlet As Boolean
    End Class

    ''' <summary>
    ''' A fan's description, tube, curve and running times.
    ''' </summary>
    Public Class FanData
        Public description As String
        Public labelName As String
        Public labelRotation As Single
        Public pressureCurveWasEnteredAsTotal_InWG As Integer
        Public curveType As FanCurveType
        Public tubeShape As TubeShapeType
        Public tube_diameter_m As Single
        Public tube_width_m As Single
        Public tube_height_m As Single
        Public diameter_m As Single
        Public measurement_ft As Single
        Public inlet_area_ft2 As Single
        ''' <summary>Nothing reads as an inlet.</summary>
        Public faninlet As FanInlet
        Public curvePoints As New List(Of FanPointType)
        Public activeTimes As Single()
        Public lowSpeed As Single
    End Class

    ''' <summary>
    ''' The fans of a model's fan library.
    ''' </summary>
    Public Class clsFanDatabase
        Public fans As New List(Of Fan)

        ''' <summary>
        ''' Adds the fan's summary line; a fan's number and description are read from fans itself,
        ''' so nothing more is kept.
        ''' </summary>
        Public Sub summary_add(fan As Fan)
        End Sub
    End Class

    Public NotInheritable Class FanDatabaseCreatorUI
        Private Sub New()
        End Sub

        ''' <summary>The database's fan library, made when it has none.</summary>
        Public Shared Function GetDatabase(db As VentsimData.clsVentsimDatabase) As clsFanDatabase
            If db.fanDatabase Is Nothing Then db.fanDatabase = New clsFanDatabase
            Return db.fanDatabase
        End Function
    End Class

End Namespace

Namespace Global.VentsimData

    ''' <summary>
    ''' The model's database: its fan library.
    ''' </summary>
    Public Class clsVentsimDatabase
        Public fanDatabase As VentsimObjects.clsFanDatabase
    End Class

End Namespace
