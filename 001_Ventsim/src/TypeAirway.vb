' Plain value types for airway geometry, heat sources, rock thermal properties and Direct3D render
' state. TypeSize works out a cross-section area from its shape and from the app-wide obstruction
' method read from AppSettings, so the same dimensions can give different areas under different
' settings. TypeHeatSource and TypeRockProperties hold numbers for heat calculations; the rock
' type derives its diffusivity from three of its own fields. Several types write tab-separated
' ToString output, and TypeSize.ToStringT gives the header row for its columns.
Imports System.Xml.Serialization

'=============================================

Public Structure TypeSize
    Private _width As Single
    Private _height As Single
    ''' <summary>  For AS_WIDEBASE ONLY</summary>
    Private _obstruction As Single
    Private _area As Single
    ''' <summary>
    ''' Picks which formula areaCalc uses; a shape other than circle or wide base falls to plain
    ''' width times height.
    ''' </summary>
    Private storedType As PublicEnums.TypeDriveShape
    Public nodesize As Single
    Private _perimeter As Single

    Public Property width() As Single
        Get
            Return _width
        End Get
        Set(ByVal value As Single)
            _width = value
        End Set
    End Property

    Public Property height() As Single
        Get
            Return _height
        End Get
        Set(ByVal value As Single)
            _height = value
        End Set
    End Property

    Public Property [type]() As PublicEnums.TypeDriveShape
        Get
            Return storedType
        End Get
        Set(ByVal value As PublicEnums.TypeDriveShape)
            storedType = value
        End Set
    End Property

    ''' <summary>
    ''' Computed on every read and never written to _area. With a rectangular shape, width 4 and
    ''' height 3 give 12.
    ''' </summary>
    Public ReadOnly Property areaCalc() As Single
        Get
            Select Case storedType
                Case PublicEnums.TypeDriveShape.AS_CIRCLE
                    Return circleArea()
                Case PublicEnums.TypeDriveShape.AS_WIDEBASE
                    Return wideBaseArea()
                Case Else
                    Return _height * _width
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Stored apart from areaCalc, so setting width or height does not change it; keeping the two
    ''' in step is left to the caller.
    ''' </summary>
    Public Property area() As Single
        Get
            Return _area
        End Get
        Set(ByVal value As Single)
            _area = value
        End Set
    End Property

    Public Property obstruction() As Single
        Get
            Return _obstruction
        End Get
        Set(ByVal value As Single)
            _obstruction = value
        End Set
    End Property

    Public Property perimeter() As Single
        Get
            Return _perimeter
        End Get
        Set(ByVal value As Single)
            _perimeter = value
        End Set
    End Property

    Private Function circleArea() As Single
        ' Only the width is used as the circle's dimension, scaled by AppSettings.CircleToArea;
        ' height has no effect.
        Return _width * _width * AppSettings.CircleToArea
    End Function

    Private Function wideBaseArea() As Single
        ' The obstruction value is read according to the global method. With height 5, width 4 and
        ' obstruction 2: AREAWIDTH gives 20, AREA gives 18, MAXDEPTH_WIDTH gives 20 - 8 = 12, and
        ' MAXDEPTH_AREA gives 20 - (2*4)/5 = 18.4. A zero height makes the last case divide by
        ' zero, which gives an infinite Single rather than an exception.
        Select Case AppSettings.pubObstructionMethod
            Case PublicEnums.TypeObstruction.AO_AREAWIDTH
                Return _height * _width
            Case PublicEnums.TypeObstruction.AO_AREA
                Return _height * _width - _obstruction
            Case PublicEnums.TypeObstruction.AO_MAXDEPTH_WIDTH
                Return _height * _width - _obstruction * _width
            Case PublicEnums.TypeObstruction.AO_MAXDEPTH_AREA
                Return _height * _width - _obstruction * _width / _height
            Case Else
                Return _height * _width
        End Select
    End Function

    Public Function structureSize() As Integer
        ' Marshal.SizeOf boxes the structure and reports its unmanaged size, not its managed size.
        Return System.Runtime.InteropServices.Marshal.SizeOf(Me)
    End Function

    Public Function ToStringT() As String
        ' Column names in the same order that ToString writes values (ToStringV, then ToStringA).
        Return "Width" & vbTab & "Height" & vbTab & "Area" & vbTab & "Obstruction" & vbTab & "Perimeter" & vbTab & "NodeSize"
    End Function

    Public Overrides Function ToString() As String
        Return ToStringV() & vbTab & ToStringA()
    End Function

    Public Function ToStringA() As String
        Return _obstruction & vbTab & _perimeter & vbTab & nodesize
    End Function

    Public Function ToStringV() As String
        Return _width & vbTab & _height & vbTab & _area
    End Function
End Structure

Public Structure TypeHeatSource
    Public heatLinearSensibleW As Single
    Public rLinearkg As Single
    Public sensibleHeatkW As Single
    Public rPointkg As Single
    Public latentHeatkW As Single
    Public heatLinearLatentW As Single
    Public refrigerationkWR As Single
    Public dieselKw As Single
    Public oxidationW As Single
    Public active As Boolean
    Public fixD As Single
    Public fixW As Single
    Public dieselKwLinear As Single
    Public FireFuelBurn As Single
    Public firekW As Single
    Public fireH2O As Single
    Public advance As Single
    Public _dieselEmmision As Single
    Public HeatStepGuess As Integer
    ''' <summary>
    ''' Wraps the public field _dieselEmmision, which callers can also write directly.
    ''' </summary>
    Public Property dieselEmmision() As Single
        Get
            Return _dieselEmmision
        End Get
        Set(ByVal value As Single)
            _dieselEmmision = value
        End Set
    End Property
    'Strings 
    ''' <summary>  Clears everything!</summary>
    Public Sub clear()
        ' Also sets active back to False, so a cleared source reads as inactive and sum() returns
        ' 0.
        heatLinearSensibleW = 0
        latentHeatkW = 0
        sensibleHeatkW = 0
        rPointkg = 0
        heatLinearLatentW = 0
        rLinearkg = 0
        refrigerationkWR = 0
        oxidationW = 0
        dieselKw = 0
        active = False
        _dieselEmmision = 0
        FireFuelBurn = 0
        firekW = 0
        fireH2O = 0
        advance = 0
        fixD = 0
        fixW = 0
        dieselKwLinear = 0
        HeatStepGuess = 0
    End Sub
    ''' <summary> Add All the Strings together </summary>
    Public Overrides Function ToString() As String
        ' ToStringA leaves out heatLinearSensibleW, heatLinearLatentW, active and HeatStepGuess.
        Return ToStringA()
    End Function
    Public Function ToStringA() As String
        Return rPointkg & vbTab & rLinearkg & vbTab & refrigerationkWR & vbTab & latentHeatkW & vbTab & sensibleHeatkW & vbTab & dieselKw & vbTab & dieselKwLinear & vbTab & FireFuelBurn & vbTab & _
                firekW & vbTab & fireH2O & vbTab & fixD & vbTab & fixW & vbTab & advance & vbTab & dieselEmmision & vbTab & oxidationW
    End Function
    Public Function present() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Adds values of mixed units (kg, kW, W), so the total is only a rough measure of whether
    ''' anything is set. It includes both linear heat fields that ToStringA omits. Negative entries
    ''' can cancel, so a zero total does not prove every field is zero.
    ''' </summary>
    Public Function sum() As Double
        Return rPointkg + rLinearkg + refrigerationkWR + latentHeatkW + sensibleHeatkW + dieselKw + dieselKwLinear + FireFuelBurn + _
                firekW + fireH2O + fixD + fixW + advance + dieselEmmision + oxidationW + heatLinearSensibleW + heatLinearLatentW
    End Function
End Structure

Public Structure TypeOfHeats
    ''' <summary> in 1000 w </summary>
    Public sensibleW As Double
    ''' <summary>  in kg of water a second </summary>
    Public moistureKg As Double
    ''' <summary> in 1000 W </summary>
    Public latentW As Double
End Structure


Public Structure TypeRockProperties
    'GeoProperites
    Public _ageIn As Double
    Public _ageOut As Double
    Public _kr As Double
    Public _gGrad As Double
    'Thermal
    Public _Cr As Double
    Public _pr As Double
    Public _wf As Double
    'Units
    Public name As String
    Public sortOrder As Integer
    Public VRT1 As Double
    Public VRT2 As Double
    'Strings
    Public Overrides Function ToString() As String
        ' Each value, the last included, is followed by a tab, so the text ends with a tab.
        Return kr & vbTab & gStep & vbTab & _
            wf & vbTab & pr & vbTab & Cr & vbTab
    End Function
    Public Function ToStringA() As String
        Return ageIn & vbTab & ageOut & vbTab
    End Function
    Public Property pr() As Double
        Get
            Return _pr
        End Get
        Set(ByVal value As Double)
            _pr = value
        End Set
    End Property
    Public ReadOnly Property alpha() As Double
        Get
            ' Thermal diffusivity from conductivity over density times specific heat. For example,
            ' kr 3, pr 2700 and Cr 800 give 3 / 2160000 ≈ 1.39e-6. A default structure has all
            ' three at zero, which gives NaN.
            Return _kr / (_pr * _Cr) 'thermal
        End Get
    End Property
    Public Property Cr() As Double
        Get
            Return _Cr
        End Get
        Set(ByVal value As Double)
            _Cr = value
        End Set
    End Property
    Public Property kr() As Double
        Get
            Return _kr
        End Get
        Set(ByVal value As Double)
            _kr = value
        End Set
    End Property
    Public Property ageIn() As Double
        Get
            Return _ageIn
        End Get
        Set(ByVal value As Double)
            _ageIn = value
        End Set
    End Property
    ''' <summary> call after in and out </summary>
    Public Function ageReturnIn() As Double
        ' Scales the square root of the age times diffusivity. With ageIn 1 and alpha 1e-6,
        ' sqrt(0.01) = 0.1, so the result is 0.0454. It needs kr, pr and Cr set first, or alpha is
        ' NaN and so is the result.
        Return 0.454 * Math.Sqrt(10000 * _ageIn * alpha)
    End Function
    ''' <summary> call after in and out </summary>
    Public Function ageReturnOut() As Double
        Return 0.454 * Math.Sqrt(10000 * _ageOut * alpha)
    End Function
    Public Property ageOut() As Double
        Get
            Return _ageOut
        End Get
        Set(ByVal value As Double)
            _ageOut = value
        End Set
    End Property
    Public Property gStep() As Double
        Get
            Return _gGrad
        End Get
        Set(ByVal value As Double)
            _gGrad = value
        End Set
    End Property
    Public Property wf() As Double
        Get
            Return _wf
        End Get
        Set(ByVal value As Double)
            _wf = value
        End Set
    End Property
End Structure

Public Structure D3Settings
    Public AdapterOrdinal As Integer
    ''' <summary>
    ''' Holds the adapter, device type, window handle, creation flags and present parameters that a
    ''' Direct3D9 device is created from.
    ''' </summary>
    Public DeviceType As SlimDX.Direct3D9.DeviceType
    Public Window As IntPtr
    Public CreationFlags As SlimDX.Direct3D9.CreateFlags
    Public PresentParameters As SlimDX.Direct3D9.PresentParameters
End Structure

Public Structure VBuffer
    Public vertexArray As SlimDX.Direct3D9.VertexBuffer
    Public vertexNumber As Integer
    Public vertexPointer As Integer
    Public show As Boolean
End Structure

Public Structure WindowViewType
    Public ViewPort As SlimDX.Direct3D9.Viewport
    Private _view As SlimDX.Matrix
    Private _projection As SlimDX.Matrix
    Private _world As SlimDX.Matrix
    Private _worldView As SlimDX.Matrix
    Public Property view() As SlimDX.Matrix
        Get
            Return _view
        End Get
        Set(ByVal value As SlimDX.Matrix)
            _view = value
        End Set
    End Property
    Public Property world() As SlimDX.Matrix
        Get
            Return _world
        End Get
        Set(ByVal value As SlimDX.Matrix)
            _world = value
        End Set
    End Property
    Public Property projection() As SlimDX.Matrix
        Get
            Return _projection
        End Get
        Set(ByVal value As SlimDX.Matrix)
            _projection = value
        End Set
    End Property
    Public Function worldView() As SlimDX.Matrix
        ' Recomputes world times view on every call and caches it in _worldView. Under SlimDX's
        ' row-vector convention, the world transform applies first. Called on a copy of this
        ' structure, the cache update stays in the copy, but the returned matrix is still correct.
        SlimDX.Matrix.Multiply(world, view, _worldView)
        Return _worldView
    End Function
End Structure

