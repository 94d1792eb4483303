Imports System.Runtime.InteropServices
Imports QualaTro
<Serializable()>
Public Structure DTSchema
    Public SENSORNAME As Integer
    Public RAWDATA As Integer
    Public TRUEDATA As Integer
    Public X As Integer
    Public Y As Integer
    Public Z As Integer
    Public TIMESTAMP As Integer
    Public UNITS As Integer
    Public VSLOCATION As Integer
    Public SENSORTYPE As Integer
    Public EQUIPMENTTYPE As Integer
    Public SIMULATE As Integer
    Public DESCRIPTION As Integer
    Public COMMENT As Integer

    ''' <summary>
    ''' Structures cannot declare a parameterless Sub New, so custom setup takes an argument, and
    ''' Dim alone leaves every field 0.
    ''' </summary>
    Public Sub New(ByVal initialValue As Integer)

    End Sub

End Structure

<Serializable()> Public Structure VentsimResult
    Public result As Boolean
    Public errorMessage As String

    ''' <summary>
    ''' A VentsimResult made without this constructor has result False and errorMessage Nothing, not
    ''' an empty string.
    ''' </summary>
    Public Sub New(resultID As Boolean, Optional messageID As String = "")
    End Sub

End Structure


''' <summary>
''' As a structure, each copy of the queue has its own flags, so clearing a copy leaves the
''' original's requests set.
''' </summary>
<Serializable()>
Public Structure TypeRenderQueue
    Public renderFrame As Boolean
    Public renderFrames As Integer
    Public lastAvailableWindow As Integer

    Public reArrange As Boolean
    Public comboUpdate As Boolean

    'items to update for each window
    Public reBuildGraphics As Integer
    Public reVisible As Integer
    Public reColour As Integer
    Public reSize As Integer
    Public reSet As Boolean

    Public UpdateLiveView As Boolean
    Public UpdateAirType As Boolean
    Public UpdateLevels As Boolean
    Public UpdateReferenceLevels As Boolean
    Public UpdatePLayers As Boolean
    Public UpdateSLayers As Boolean
    Public UpdateRLayers As Boolean
    Public UpdateLegends As Boolean
    Public UpdateAnimationButton As Boolean

    Public UpdateStageFlag As Boolean
    Public UpdateStageCombo As Boolean
    Public UpdateSliders As Boolean
    Public UpdateTransparency As Boolean
    Public UpdateLicense As Boolean

    Public hideText2D As Boolean
    Public hideText3D As Boolean
    Public printFlag As Boolean

    Public Function UpdateRequired() As Boolean
        Return True
    End Function

    Public Sub UpdateClear()

    End Sub

End Structure

''' <summary>
''' CSV format for binary structure
''' </summary>
''' <remarks></remarks>
<Serializable()>
Public Structure BinaryStructure

    Public PID As Integer
    Public PTN As Integer
    Public XP As Integer
    Public YP As Integer
    Public ZP As Integer
    Public TRIANGLE As Integer
    Public PID1 As Integer
    Public PID2 As Integer
    Public PID3 As Integer
    Public COLORNUM As Integer
    Public PVALUE As Integer


    ''' <summary>
    ''' Needs an argument for the same reason as DTSchema, and a plain Dim leaves every column field
    ''' 0.
    ''' </summary>
    Public Sub New(ByVal initial As Integer)
    End Sub


End Structure


<Serializable()>
Public Structure TypeGasElement
    Public ShortName As String
    Public Unit As uT
    Public Density As Single
    Public Decimals As String
    Public UnitShift As Integer
    Public ConcentrationAtm As Double

    Public Sub New(enterShortName As String, enterUnit As uT, enterDensity As Single, _
                   enterDecimals As String, enterUnitShift As Integer, StandardConcentration As Double)

    End Sub
End Structure
<Serializable()>
Public Structure TypeGasInAirway

    Public GasesIn As TypeGasManager
    Public GasesOut As TypeGasManager
    Public adjusted As Boolean
    Public TimeStart As Single  'time actual simulation starts
    Public TimeEnd As Single  'timeactual simulation completes
    Public Weighting As Single 'weighting of the airflow to this airway for this reservoir

    ''' <summary>
    ''' The argument is needed because a structure has no custom parameterless Sub New.
    ''' </summary>
    Public Sub New(ByVal enterMass As Double)

    End Sub

End Structure

''' <summary>
''' Copies hold separate flags, so None or All on a copy does not change the stored value.
''' </summary>
Public Structure typeDisplayUpdate
    Public graphics As Boolean
    Public icons As Boolean
    Public arrows As Boolean
    Public background As Boolean
    Public text As Boolean
    Public nodes As Boolean
    Private _dxf As Boolean

    Public grid As Boolean
    Public fence As Boolean
    Public cursor As Boolean
    Public explosion As Boolean
    Public hvac As Boolean

    ''' <summary>
    ''' This property is the only public way to reach _dxf.
    ''' </summary>
    Public Property dxf As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Sub GraphicsItems()

    End Sub

    Public Function Present() As Boolean

        Return True
    End Function

    Public Sub All(Optional ByVal includingDXF As Boolean = True)

    End Sub

    Public Sub None()

    End Sub

End Structure

Public Structure typeManualSet
    Public Flag As Boolean

    Public Sub Reset()

    End Sub
End Structure

Public Structure TypeLevelManager

    ''' <summary>
    ''' levelOn and activeRange start as Nothing, and copying this structure shares both arrays
    ''' because arrays are references.
    ''' </summary>
    Private levelOn() As Boolean
    Private activeLevels As Integer
    Private activeRange() As Point
    Public activeRangeIndex As Integer
    Public activeLevel As Integer


    Public Function LevelRangeToArray() As Point()
        Return Nothing
    End Function

    Public Function ShowLevels(ByRef levelSet As Boolean()) As Integer
        Return 0
    End Function

    Public Sub ShowCustomRanges()

    End Sub

    Public Function ReturnCustomRange() As Point
        Return Nothing
    End Function

    Public Function ReturnCustomRangeString() As String
        Return Nothing
    End Function

    Public Function ReturnCustomRange(ByVal index As Integer) As Point
        Return Nothing
    End Function

    Public Sub SetCustomUpperRange(value As Single)


    End Sub

    Public Sub SetCustomLowerRange(value As Single)

    End Sub

    Public Sub SetCustomLevelRange(index As Integer, X As Single, Y As Single)
    End Sub

    Public Sub SetCustomLevelRange(X As Single, Y As Single)


    End Sub


    Public Sub hideElevation(ByVal value As Integer)


    End Sub

    Public Sub show(ByVal value As Integer)
    End Sub

    ''' <summary>
    ''' An Integer argument binds to this overload, so pass a Single to reach the other one.
    ''' </summary>
    Public Function value(ByVal level As Integer) As Boolean
        Return True
    End Function

    Public Function value(ByVal level As Single) As Boolean
        Return True
    End Function


    Public Sub show(ByVal fromLevel As Integer, ByVal toLevel As Integer)


    End Sub

    Public Sub hide(ByVal fromLevel As Integer, ByVal toLevel As Integer)

    End Sub


    Public Sub hideFormLevels()

    End Sub

    Public Sub show()

    End Sub


    Public Sub initialise(ByVal size As Integer)

    End Sub


End Structure
