''' <summary>
''' Plain data records for the display and simulation code: a queue of pending redraw and control
''' refresh requests, one row of a binary mesh listing, a gas description and the gas state of an
''' airway, the display parts to redraw, and one manual-set flag. TypeRenderQueue, BinaryStructure,
''' TypeGasElement and TypeGasInAirway are marked serializable, so their fields go with them when
''' serialized; typeDisplayUpdate and typeManualSet are not. Each is a structure, so every
''' assignment copies the whole record, and a change made to a copy never reaches the original.
''' </summary>
<Serializable()>
Public Structure TypeRenderQueue
    ''' <summary>
    ''' renderFrame is a flag while renderFrames is an integer count; no code here ties one to the
    ''' other.
    ''' </summary>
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

    ''' <summary>
    ''' Every column, the coordinates XP, YP and ZP included, is an Integer, so a value stored in
    ''' this record keeps only its whole-number part.
    ''' </summary>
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


    Public Sub New(ByVal initial As Integer)
    End Sub


End Structure

<Serializable()>
Public Structure TypeGasElement
    Public ShortName As String
    Public Unit As uT
    ''' <summary>
    ''' Density is a Single while ConcentrationAtm is a Double, so the standard concentration keeps
    ''' more precision than the density.
    ''' </summary>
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

    Public Sub New(ByVal enterMass As Double)

    End Sub

End Structure

Public Structure typeDisplayUpdate
    Public graphics As Boolean
    Public icons As Boolean
    Public arrows As Boolean
    Public background As Boolean
    Public text As Boolean
    Public nodes As Boolean
    Private _dxf As Boolean

    ''' <summary>
    ''' grid, fence, cursor, explosion and hvac are public fields set directly, unlike dxf, which is
    ''' reached through a property over a private field.
    ''' </summary>
    Public grid As Boolean
    Public fence As Boolean
    Public cursor As Boolean
    Public explosion As Boolean
    Public hvac As Boolean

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
