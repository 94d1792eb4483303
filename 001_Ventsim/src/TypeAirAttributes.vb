' Holds the working state of one airway in the ventilation model as a mutable value type: air
' density and volume flow, geometry, rock and heat settings, pressure terms, fixed-flow settings,
' fan results and per-pass heat and moisture tallies. Most members are open fields, and most
' properties pass straight through to private fields. A few are derived: pressureLosses sums the
' friction/door loss and the RA4 term, and dryMassFlow converts between volume and mass flow
' through _density. The averages read the two tracer fields _VRT1 and _VRT2, which ra,
' quantityAtIcon and VRT1 share. Because this is a Structure, a copy taken from an array or
' collection is independent, so changes to it have to be written back.
Option Strict On


Public Structure TypeAirAttributes
    Public _density As Double ' kg/m3
    Public _quantity As Double 'm3/s
    Public primaryLayer As Integer
    Public secondaryLayer As Integer
    Public balanced As Boolean
    Public size As TypeSize 'in metres
    Public rock As TypeRockProperties
    Public airState As TypeAirStates
    Public heatsource As TypeHeatSource
    Public length As Single 'in metres
    Private _storedValue As Double
    Public _adjustedQuantity As Double
    Private _stage As Integer
    Public adjustedDensity As Single
    Private _resistanceCalculated As Single
    Private _resistanceOriginal As Single
    Private _resistanceType As Integer
    Public heatType As Integer '0=kj/kg 1=kj 2=m3/s
    Public tunnelType As Integer 'values taken from menu
    Public passageType As PublicEnums.TypeAirwayBranch
    Public kFactor As Single
    Public kFactorType As Integer ' 0=N.s2/m8, 1=kg/m3, m.s2, m5
    Public shockValue As Single
    Public shockType As Integer ' 0=kg/m3, 1=..
    Public rockType As Integer ' -1=take Parent value 0=nevada 1=queens 2=iso
    Public pressureRA1 As Double 'Pa
    Private pressureStage As Double 'Pa
    Private _pressureRA4 As Double
    Private _pressureFrictionDoor As Double
    Public pressureFix As Double 'Pa Fixed Set
    Public quantityFix As Double 'm3/s Fixed Flow
    Public massFix As Double 'kg/s
    Private _pressureTotalFan As Double
    Public pressureStaticFan As Double 'Pa
    Private _efficiencyFan As Double
    Private _powerFan As Double
    Public pressureNVP As Double 'Pa
    Public smoke As Single
    Public remotestation As Integer
    Public iconpos As Single
    Public iconposTemp As Single  ' Temporary icon position stores passed by reference value
    Public pressureSimLoss As Double
    Public tempPressureOut As Double        ' Temp store for output pressure element
    Public recirculationLoop As Integer     ' Integer to gather total recirculation loops. -1 is default/all categories
    Public airType As Integer
    Public orificeArea As Single
    Public latentAdditionkW As Double
    Public V1 As Double 'temp storage for flow VRT for node Table
    Public V2 As Double 'temp storage for flow VRT for node Table
    Public VRT1Temp As Double
    Public VRT2Temp As Double
    Public sensibleAdditionkW As Double
    Public moistureRock As Double
    Public moistureLatentDiesel As Double
    Public countRockHeatkW As Double
    Public countAutoCompressionkW As Double
    Public countOxidisedHeatkW As Double
    Public countBrokenRock As Double
    Public countUserSensibleHeatkW As Double
    Public countUserRefrig As Double
    Public countUserLatentHeatkW As Double
    Public countUserLatentHeatLkW As Double
    Public countDieselHeatkW As Double
    Public condensate As Double
    Public countFanHeatkW As Double
    ' X.1 = intake 
    ' X.2 = outtake
    Public elevationZ1 As Double
    Public elevationZ2 As Double
    Private _thermalValue01 As Double
    Private _thermalValue02 As Double
    Private _thermalValue03 As Double
    Private _thermalValue04 As Double
    Private _thermalValue05 As Double
    Private _thermalValue06 As Double
    Private _thermalValue07 As Double
    Private _thermalValue08 As Double
    Private _thermalValue09 As Double
    Private _thermalValue10 As Double
    Private _thermalValue11 As Double
    Private _thermalValue12 As Double
    Private _thermalValue13 As Double
    Private _thermalValue14 As Double
    Private _thermalValue15 As Double
    Private _thermalValue16 As Double
    Private _thermalValue17 As Double
    Private _thermalValue18 As Double
    Private _q As Double
    Const NODATA As Single = -999999
    Private _savings As Double
    ''' <summary>
    ''' _VRT1 and _VRT2 are public, so writing them directly bypasses the ra setter, which is the
    ''' only member here that clears _VRT2; quantityAtIcon, ra and VRT1 all read or write _VRT1.
    ''' </summary>
    Public _VRT1 As Double
    Public _VRT2 As Double

    Public Property Savings() As Double
        Get
            Return _savings
        End Get
        Set(ByVal input As Double)
            _savings = input
        End Set
    End Property

    ''' <summary>
    ''' Uses the same storage as ra and VRT1, but this setter leaves _VRT2 untouched. With _VRT2 at
    ''' 6, setting quantityAtIcon to 10 makes the averages read 8, whereas setting ra to 10 would
    ''' make them 5.
    ''' </summary>
    Public Property quantityAtIcon() As Double
        Get
            Return _VRT1
        End Get
        Set(ByVal input As Double)
            _VRT1 = input
        End Set
    End Property

    ''' <summary>
    ''' Arithmetic mean of the two tracer values, the same as the VRTaverage getter; with _VRT1 = 10
    ''' and _VRT2 = 6 it returns 8.
    ''' </summary>
    Public ReadOnly Property quantityAvg() As Double
        Get
            Return (Me._VRT1 + Me._VRT2) / 2
        End Get
    End Property

#Region "Pressure losses"

    ''' <summary>
    ''' Friend scope limits stage to code in the same assembly; here the value is only stored and
    ''' reported by ToString.
    ''' </summary>
    Friend Property stage() As Integer
        Get
            Return _stage
        End Get
        Set(ByVal input As Integer)

            _stage = input
        End Set
    End Property

    Public Property resistanceCalculated() As Single
        Get
            Return _resistanceCalculated
        End Get
        Set(ByVal input As Single)
            _resistanceCalculated = input
        End Set
    End Property

    Public Property resistanceOriginal() As Single
        Get
            Return _resistanceOriginal
        End Get
        Set(ByVal input As Single)
            _resistanceOriginal = input
        End Set
    End Property

    Public Property resistanceType() As Integer
        Get
            Return _resistanceType
        End Get
        Set(ByVal input As Integer)
            _resistanceType = input
        End Set
    End Property

#End Region

    Public Property pressureRA4() As Double
        Get
            Return _pressureRA4
        End Get
        Set(ByVal input As Double)
            _pressureRA4 = input
        End Set
    End Property

    Public Property pressureFrictionDoor() As Double
        Get
            Return _pressureFrictionDoor
        End Get
        Set(ByVal input As Double)
            _pressureFrictionDoor = input
        End Set
    End Property

    ''' <summary>
    ''' Reads as the sum of the friction/door loss and the RA4 term, so 30 Pa plus 20 Pa gives 50
    ''' Pa. Writing it puts the whole value into pressureFrictionDoor and zeroes pressureRA4, so a
    ''' set of 40 reads back as exactly 40 rather than 40 plus the old RA4 part.
    ''' </summary>
    Public Property pressureLosses() As Double
        Get
            Return pressureFrictionDoor + pressureRA4
        End Get
        Set(ByVal input As Double)
            pressureFrictionDoor = input
            pressureRA4 = 0
        End Set
    End Property

    ''' <summary>
    ''' Checks whether the fix flow or the fix pressure is set (not both zero)
    ''' </summary>
    Public Function IsFixFlowNotZero() As Boolean
        ' True when either the fixed pressure or the fixed quantity is non-zero; for example,
        ' pressureFix 0 and quantityFix 5 gives True. massFix plays no part. The test is an exact
        ' comparison with zero, so any tiny value, positive or negative, counts as set.
        If Not (Me.pressureFix = 0 AndAlso Me.quantityFix = 0) Then
            Return True
        End If
        Return False
    End Function

    Public Property pressureTotalFan() As Double
        Get
            Return _pressureTotalFan
        End Get
        Set(ByVal input As Double)
            _pressureTotalFan = input
        End Set
    End Property

    Public Property efficiencyFan() As Double
        Get
            Return _efficiencyFan
        End Get
        Set(ByVal input As Double)
            _efficiencyFan = input
        End Set
    End Property



    Public Property powerFan() As Double
        Get
            Return _powerFan
        End Get
        Set(ByVal input As Double)
            _powerFan = input
        End Set
    End Property

    ''' <summary>
    ''' Builds a one-line diagnostic string of label and value pairs separated by " | ". Nested
    ''' members use their own ToString, and balanced prints as "Y" or "N". Only some fields appear:
    ''' the resistances, fan results, tracer values and heat and moisture tallies are left out.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim returnString As String = ""

        returnString &= "density " & _density.ToString & " | "
        returnString &= "quantity " & _quantity.ToString & " | "
        returnString &= "primaryLayer " & primaryLayer.ToString & " | "
        returnString &= "secondaryLayer " & secondaryLayer.ToString & " | "
        returnString &= "balanced " & If(balanced, "Y", "N") & " | "
        returnString &= "size " & size.ToString & " | "
        returnString &= "rock " & rock.ToString & " | "
        returnString &= "airState " & airState.ToString & " | "
        returnString &= "heatsource " & heatsource.ToString & " | "
        returnString &= "length " & length.ToString & " | "
        returnString &= "_adjustedQuantity " & _adjustedQuantity.ToString & " | "
        returnString &= "_stage " & _stage.ToString & " | "
        returnString &= "adjustedDensity " & adjustedDensity.ToString & " | "
        returnString &= "heatType " & heatType.ToString & " | "
        returnString &= "tunnelType " & tunnelType.ToString & " | "
        returnString &= "passageType " & passageType.ToString & " | "
        returnString &= "kFactor " & kFactor.ToString & " | "
        returnString &= "kFactorType " & kFactorType.ToString & " | "
        returnString &= "shockValue " & shockValue.ToString & " | "
        returnString &= "shockType " & shockType.ToString & " | "
        returnString &= "rockType " & rockType.ToString & " | "
        returnString &= "pressureRA1 " & pressureRA1.ToString & " | "
        returnString &= "pressureStage " & pressureStage.ToString & "| "
        returnString &= "pressureFix " & pressureFix.ToString & " | "
        returnString &= "quantityFix " & quantityFix.ToString & " | "
        returnString &= "massFix " & massFix.ToString & " | "
        returnString &= "pressureStaticFan " & pressureStaticFan.ToString & " | "
        returnString &= "pressureNVP " & pressureNVP.ToString & " | "
        returnString &= "smoke " & smoke.ToString & " | "
        returnString &= "remotestation " & remotestation.ToString & " | "
        returnString &= "iconpos " & iconpos.ToString & " | "
        returnString &= "iconposTemp " & iconposTemp.ToString & " | "
        returnString &= "pressureSimLoss " & pressureSimLoss.ToString & " | "
        returnString &= "tempPressureOut " & tempPressureOut.ToString & " | "
        returnString &= "recirculationLoop " & recirculationLoop.ToString & " | "
        returnString &= "airType " & airType.ToString & " | "
        returnString &= "orificeArea " & orificeArea.ToString & " | "

        Return returnString
    End Function

    ''' <summary>
    ''' Zeroes the per-pass diesel, sensible-addition, rock-moisture, autocompression, oxidation,
    ''' broken-rock, refrigeration, condensate and fan-heat tallies. countRockHeatkW,
    ''' countUserSensibleHeatkW, countUserLatentHeatkW, countUserLatentHeatLkW, moistureLatentDiesel
    ''' and latentAdditionkW are not touched and keep their values across the call.
    ''' </summary>
    Public Sub ResetTempValues()
        Me.countDieselHeatkW = 0
        Me.sensibleAdditionkW = 0
        Me.moistureRock = 0
        Me.countAutoCompressionkW = 0
        Me.countOxidisedHeatkW = 0
        Me.countBrokenRock = 0
        Me.countUserRefrig = 0
        Me.countUserRefrig = 0
        Me.countDieselHeatkW = 0
        Me.condensate = 0
        Me.countFanHeatkW = 0
    End Sub

    'used to store the average flow of virtual tracers
    Public Property ra() As Double
        Get
            Return _VRT1
        End Get
        Set(ByVal value As Double)
            ' Setting ra stores the value in _VRT1 and clears _VRT2, so afterwards VRTaverage and
            ' quantityAvg report half of it: ra = 12 gives an average of 6 until _VRT2 is written
            ' directly.
            _VRT1 = value
            _VRT2 = 0
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the same mean as quantityAvg.
    ''' </summary>
    Public Property VRTaverage() As Double
        Get
            Return (_VRT1 + _VRT2) / 2
        End Get
        Set(ByVal value As Double)
        End Set
    End Property

    ''' <summary>
    ''' Read-only views of the tracer fields; their values are set through ra, quantityAtIcon or the
    ''' public fields.
    ''' </summary>
    Public ReadOnly Property VRT1() As Double
        Get
            Return _VRT1
        End Get
    End Property
    Public ReadOnly Property VRT2() As Double
        Get
            Return _VRT2
        End Get
    End Property

    Private Property q() As Double
        Get
            Return _q
        End Get
        Set(ByVal input As Double)
            _q = input
        End Set
    End Property

    ''' <summary>
    ''' Multiplies volume flow by density, so 50 m3/s at 1.2 kg/m3 gives 60 kg/s. The setter divides
    ''' by the current _density to get the volume flow back (60 at 1.2 gives 50), so density has to
    ''' be set first. If _density is zero, the Double division yields Infinity or NaN instead of
    ''' throwing.
    ''' </summary>
    Public Property dryMassFlow() As Double
        Get
            Return _quantity * _density
        End Get
        Set(ByVal input As Double)
            _quantity = input / _density
        End Set
    End Property

End Structure
