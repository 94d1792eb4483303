' Declares plain value types shared by the simulation and display code. They include one Integer
' slot per named airway quantity, a per-quantity presentation record, flag sets for simulation
' status and display options, and records for heat presets, layers, levels, tunnel sizes and
' profile outlines. Being Structures, they are copied on every assignment and ByVal pass, so
' changing a copy leaves the original alone, though array fields such as dataRange and coords
' still refer to the same array after the copy. A new instance starts with every Boolean False,
' every number 0, and every String or array Nothing. Option Strict Off lets code here use implicit
' narrowing conversions and late binding.
Option Strict Off
''' <summary>
''' Holds one Integer for each quantity name: air flow, pressure, resistance, power, heat, rock,
''' measured values, contaminants and naming fields. A single instance can therefore map every
''' quantity to a number by field name.
''' </summary>
Public Structure dataTypes
    Dim maindefault As Integer
    Dim mainLevel As Integer
    Dim mainNumber As Integer
    Dim mainpressureRelativeFrom As Integer
    Dim mainheatWBDB As Integer
    Dim mainheatWB As Integer
    Dim mainheatDB As Integer
    Dim mainQuantity As Integer
    Dim airQuantity As Integer
    Dim airVelocity As Integer
    Dim airDensity As Integer
    Dim airMassFlow As Integer
    Dim pressureTotalChange As Integer
    Dim pressureFrictionLossWall As Integer
    Dim pressureFrictionLossWallByLength As Integer
    Dim pressureBoost As Integer
    Dim pressureBoostStatic As Integer
    Dim pressureRegulatorLoad As Integer
    Dim pressureRegulatorPressure As Integer
    Dim pressureRelativeTotal As Integer
    Dim pressureRelativeStatic As Integer
    Dim pressureAbsolute As Integer
    Dim pressureBarometric As Integer
    Dim pressureShockLoss As Integer
    Dim pressureTotalLoss As Integer
    Dim pressureVelocity As Integer
    Dim attribResistance As Integer
    Dim attribResistanceL As Integer
    Dim attribResistanceWall As Integer
    Dim attribResistanceWallL As Integer
    Dim attribShockLength As Integer
    Dim attribFrictionFactor As Integer
    Dim attribDimensions As Integer
    Dim attribWidth As Integer
    Dim attribHeight As Integer
    Dim attribArea As Integer
    Dim attribPerim As Integer
    Dim attribObstruction As Integer
    Dim attribAirwayLength As Integer
    Dim attribCoordinates As Integer
    Dim X1 As Integer
    Dim Y1 As Integer
    Dim Z1 As Integer
    Dim X2 As Integer
    Dim Y2 As Integer
    Dim Z2 As Integer
    Dim fanfixType As Integer
    Dim powerLoss As Integer
    Dim powerLossL As Integer
    Dim powerInput As Integer
    Dim powerMotor As Integer
    Dim powerEff As Integer
    Dim powerHeadCost As Integer
    Dim powerHeadCostL As Integer
    Dim powerFanFixCost As Integer
    Dim optimise As Integer
    Dim pressureNV As Integer
    Dim heatWB As Integer
    Dim heatDB As Integer
    Dim heatWBDB As Integer
    Dim heatP As Integer
    Dim heatS As Integer
    Dim heatH As Integer
    Dim heatRH As Integer
    Dim heatCondensed As Integer
    Dim heatGain As Integer
    Dim heatLatent As Integer
    Dim heatSensible As Integer
    Dim heatLatentL As Integer
    Dim heatSensibleL As Integer
    Dim heatManualInput As Integer
    Dim heatCoolingPowerTWL As Integer
    Dim heatCoolingPowerACP As Integer
    Dim heatEnergy As Integer
    Dim heatMoisture As Integer
    Dim heatKata As Integer
    Dim heatEffective As Integer
    Dim WBGT As Integer
    Dim rockThermalConduct As Integer
    Dim rockAge As Integer
    Dim rockHeatSpecCap As Integer
    Dim rockWetness As Integer
    Dim rockDensity As Integer
    Dim rockDiffusivity As Integer
    Dim rockVRT As Integer
    Dim actualQuantity As Integer
    Dim actualVelocity As Integer
    Dim actualTempdB As Integer
    Dim actualTempwB As Integer
    Dim actualHeatIndex As Integer
    Dim actualActivity As Integer
    Dim otherAirwayNumber As Integer
    Dim otherUniqueID As Integer
    Dim airwayName As Integer
    Dim nodeNameFrom As Integer
    Dim nodeNameTo As Integer
    Dim primaryLayerNumber As Integer
    Dim primaryLayerName As Integer
    Dim secondaryLayerNumber As Integer
    Dim secondaryLayerName As Integer
    Dim ContaminantSource As Integer
    Dim ContaminantFind As Integer
    Dim ContaminantSourceConc As Integer
    Dim ContaminantSourcePortion As Integer
    Dim ContaminantValue As Integer
    Dim contaminantSpreadTime As Integer
    Dim ContaminantDiesel As Integer
    Dim resistanceName As Integer
    Dim frictionName As Integer
    Dim shockName As Integer
    Dim fanName As Integer
    Dim airwayTypeName As Integer
    Dim heatName As Integer
    Dim shapeName As Integer
    Dim airTypeName As Integer
End Structure
''' <summary>
''' A named heat source preset: the TypeHeatSource itself, plus the name, sortOrder and icon byte
''' kept with it.
''' </summary>
Public Structure typePresetHeat
    ''' <summary>
    ''' The preset's place in its list; clsMaths.mergeArray renumbers it after a merge.
    ''' </summary>
    Dim index As Integer
    Dim name As String
    Dim heat As TypeHeatSource
    Dim sortOrder As Single
    Dim icon As Byte
End Structure
''' <summary>
''' How one quantity is presented: its name and description, whether it shows in a dropdown, whether
''' it is colourable, its spreadsheet width and order, its format string and its uT unit.
''' </summary>
Public Structure dataValueType
    Dim name As String
    Dim dataDescription As String

    Dim dropdownShow As Boolean
    Dim spreadWidth As Integer
    Dim spreadOrder As Integer
    Dim colourable As Boolean
    Dim multiPosition As Boolean
    Dim multiTypeSpreadsheet As Integer
    ''' <summary>
    ''' As an array field it is shared by copies of this structure. It stays Nothing until assigned,
    ''' so check it before reading its Length.
    ''' </summary>
    Dim dataRange As Integer()
    Dim format As String
    Dim unitNumber As uT
    Public Sub New(ByVal n As String, ByVal includeInDropDownMenu As Boolean, ByVal includeInColourLegend As Boolean, ByVal multipos As Boolean, ByVal stringFormat As String, ByVal unitType As uT, ByVal description As String)

    End Sub
End Structure
''' <summary>
''' Status flags for the air and heat simulations, covering completion and convergence, error and
''' warning conditions, and work in progress, all False on a new instance.
''' </summary>
Public Structure TypeSimulationState
    Dim airSimulated As Boolean
    Dim airSimConverge As Boolean
    Dim nodifyValid As Boolean
    Dim meshRestrictionError As Boolean
    Dim meshingError As Boolean
    Dim pressureError As Boolean
    Dim airSimError As Boolean
    Dim fanSimWarning As Boolean
    Dim screenUpdate As Boolean
    Dim airPQError As Boolean
    Dim airSimBranchError As Boolean
    Dim fireSimulate As Boolean
    Dim fanChanged As Boolean

    Dim heatValid As Boolean
    Property heatError As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property
    Dim heatSimInProgress As Boolean
    Dim airSimInProgress As Boolean
    Dim autoSimInProgress As Boolean
    Dim warnings As Boolean
    Dim duplicateErrorBoxRaised As Boolean
    Private privateheatError As Boolean
    Public Sub Reset()

    End Sub
End Structure
''' <summary>
''' Display toggles for drawing the model, such as nodes, arrows, text kinds, layers, levels and
''' solid or wire rendering. It also holds the menu states whose names end in R and the five data
''' positions menuDataPos0 to menuDataPos4.
''' </summary>
Public Structure displayStructure
    Private privategrid As Boolean
    Dim nodes As Boolean
    Dim arrows As Boolean
    Dim textData As Boolean
    Dim textNode As Boolean
    Dim textFree As Boolean
    Dim textGrid As Boolean
    Dim textAirway As Boolean
    Dim text2DHide As Boolean
    Dim text3DHide As Boolean
    Dim textData3D As Boolean
    Dim LayersP As Boolean
    Dim LayersS As Boolean
    Dim airType As Boolean
    Dim Levels As Boolean
    Dim ZeroFlow As Boolean
    Dim Excluded As Boolean
    Dim AllLevels As Boolean
    Dim References As Boolean
    Dim fence As Boolean
    Dim guide3D As Boolean
    Dim opaque As Boolean
    Dim background As Boolean
    Dim solid As Boolean
    Dim wire As Boolean
    Dim icon As Boolean

    Dim menuVerticalR As Boolean
    Dim menuLockTargetR As Boolean
    Dim menuInterceptR As Boolean
    Dim menuNoFlowR As Boolean
    Dim menuSelectTransparencyR As Boolean
    Dim menuReferenceLockR As Boolean
    Dim menuExclude As Boolean
    Dim menuDataPos0 As Boolean
    Dim menuDataPos1 As Boolean
    Dim menuDataPos2 As Boolean
    Dim menuDataPos3 As Boolean
    Dim menuDataPos4 As Boolean
    Public Property grid() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property
End Structure
''' <summary>
''' Settings for a primary layer, a secondary layer and an air type: each has a name, a colour and a
''' Set flag, and the two layers also carry a sort key and an exclude flag.
''' </summary>
Public Structure layersType
    Private privateprimaryName As String
    ''' <summary>
    ''' primarySet, secondarySet and airTypeSet start False, so a new record reports nothing set
    ''' until code assigns them.
    ''' </summary>
    Dim primarySet As Boolean
    Private privatesecondaryName As String
    Dim secondarySet As Boolean
    Dim primarySort As Single
    Dim secondarySort As Single
    Dim primaryColor As Integer
    Dim secondaryColor As Integer
    Dim excludePrimary As Boolean
    Dim excludeSecondary As Boolean
    Dim airTypeName As String
    Dim airTypeColor As Integer
    Dim airTypeSet As Boolean

    Public Property primaryName() As String
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property
    Public Property secondaryName() As String
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

End Structure
''' <summary>
''' A named level spanning minRL to maxRL; because those bounds are Decimal, they compare exactly
''' with no binary rounding.
''' </summary>
Public Structure levelType
    Dim levelName As String
    Dim minRL As Decimal
    Dim maxRL As Decimal
    Dim levelSet As Boolean
    ''' <summary>
    ''' What SortLevels orders by: a fixed height first, then the undercreek diagonals by
    ''' azimuth and the shafts by their RL ranges.
    ''' </summary>
    Dim FixedHeight As Single
    Dim IsShaft As Boolean
    Dim IsUnderCreekDiag As Boolean
    Dim MinimumAzimuth As Single
End Structure
''' <summary>
''' A named drive size with its shape as a PublicEnums.TypeDriveShape and an Integer friction type.
''' Width, height, perimeter and area are separate stored fields, so nothing here recomputes the
''' last two when width or height changes.
''' </summary>
Public Structure TypeTunnels
    Dim name As String
    Dim width As Single
    Dim height As Single
    Dim perimeter As Single
    Dim area As Single
    Dim shape As PublicEnums.TypeDriveShape
    Dim frictionType As Integer
    Dim sortOrder As Single
End Structure
''' <summary>
''' A named cross-section outline held as a PointF array, with a shading flag and a sort key.
''' </summary>
Public Structure TypeProfiles
    ''' <summary>
    ''' Copying the structure shares this array rather than duplicating it, so editing points
    ''' through one copy shows in the other.
    ''' </summary>
    Dim coords As PointF()
    Dim shading As Boolean
    Dim name As String
    Dim sortOrder As Single
    Private privateDepth As Single
    Private privateWidth As Single
    Private privatevertices As Integer
    Public Sub Reset()

    End Sub
    Public Function Vertices() As Integer
        Return 0
    End Function
    Public Function AreaFactor() As Single
    End Function
    Public Function Area(ByVal WidthByHeight As Single) As Single

    End Function
    Public Function PerimeterFactor() As Single
    End Function
    Public Function Perimeter(ByVal WidthPlusHeight As Single) As Single


    End Function

End Structure
