''' <summary>
''' In a new Autosave every String field starts as Nothing.
''' </summary>
Public Structure Autosave
    Public Fullpath As String
    Public imagepath As String
    Public Name As String
    Public Datetme As String
    Public index As Integer
    Public nodeparent As String
    Public owner As String
    Public filesize As String
End Structure








''' <summary>
''' Every Boolean here starts as False and both Integers as 0, so a new TypeDXFImportFlags has every
''' import option off until callers set them.
''' </summary>
Public Structure TypeDXFImportFlags
    Public ConvertLineToAirway As Boolean
    Public MergedCentres As Boolean
    Public MergedSolids As Boolean
    Public Colour As Integer
    Public Tranparency As Integer
    Public ReferenceSolids As Boolean
    Public LoadCentres As Boolean
    Public LoadTexts As Boolean
    Public WireFrameOnly As Boolean
    Public AllLayers As Boolean
    Public ImportColors As Boolean
    Public ImportLayerNames As Boolean
    Public ImportColourNames As Boolean
    Public CoordMetric As Boolean
    Public TwoDOnly As Boolean
End Structure



''' <summary>
''' Being Serializable, this structure's field names and types make up its serialized form, so
''' renaming or retyping a field can stop previously serialized values from loading.
''' </summary>
<Serializable()> _
Public Structure TypeMineVoidHeat
    Public StrikeWidth As Single
    Public HCOther As Single
    Public HCUnsealed As Single
    Public DipGullyToFace As Single
    Public FaceDistance As Single
    Public StopeAdvanceBlast As Single
    Public FaceAdvanceMonth As Single
    Public StopePanelWidth As Single
    Public StrikeGullies As Single
    Public FaceLengthStopeLine As Single
    Public erfDays As Single
End Structure

<Serializable()> _
Public Structure TypeOfHeatFlow
    Public sensibleW As Double
    Public moistureKgperSec As Double
    Public latentW As Double
End Structure

''' <summary>
''' These are per-kilogram amounts. Multiplying by a mass flow in kg/s and by 1000 gives watts.
''' For example, 2 kJ/kg at 50 kg/s is 100000 W.
''' </summary>
<Serializable()> _
Public Structure TypeOfHeatUnit
    Public sensible_kJ_kg As Double
    Public moisture_kg_kg As Double
    Public latent_kJ_kg As Double
End Structure

''' <summary>
''' Heat and moisture fields are Double while the gas and soot fields are Single, so values copied
''' between them lose precision when narrowed to Single.
''' </summary>
<Serializable()> _
Public Structure TypeOfHeatsAndGases
    Public sensibleW As Double
    Public moistureKgPerSec As Double
    Public latentW As Double
    Public CO As Single
    Public CO2 As Single
    Public NOX As Single
    Public NH3 As Single
    Public CH4 As Single
    Public soot As Single
    Public O2_Consumed As Single
    ''' <summary>
    ''' iconReached starts as False in a new value.
    ''' </summary>
    Public iconReached As Boolean
End Structure




''' <summary>
''' An unset errorTypes value reads as OK (0).
''' </summary>
Public Enum errorTypes
    OK = 0
    NotPermitted = 1
    WarningOnly = 2
End Enum

''' <summary>
''' As a Structure this is copied on assignment, so changing a copy, such as a For Each loop
''' variable, leaves the stored value unchanged.
''' </summary>
Public Structure fanCurveType
    Public quantity As Double
    Public pressure As Double
    Public gradient As Double
    Public flowCorrection As Double
    Public efficiency As Double
    Public power As Double
    Public pressureSum As Double
    Public RQ As Double
End Structure


''' <summary>
''' As in Autosave, name starts as Nothing, and the numeric fields start at zero until set.
''' </summary>
Public Structure financeType
    Public sim As Boolean
    Public name As String
    Public wall As Short
    Public width As Single
    Public height As Single
    Public fixcost As Single
    Public varcost As Single
End Structure





