''' <summary>
''' Display switches held separately for each window.
''' </summary>
<Serializable()>
Public Class displayWindowStructure


    ' ICONS -------------------
    Public nodes As Boolean
    Public arrows As Boolean
    Public grid As Boolean
    Public reference As Boolean
    Public solid As Boolean
    Public wire As Boolean
    Public tracks As Boolean
    Public WireRooms As Boolean
    Public SolidRooms As Boolean
    Public FloorPlanRooms As Boolean
    Public TransparentRooms As Boolean

    Public iconFan As Boolean
    Public iconResistance As Boolean
    Public iconOrifice As Boolean
    Public iconShock As Boolean
    Public iconHeat As Boolean
    Public iconGas As Boolean
    Public iconContaminant As Boolean
    Public iconRadon As Boolean
    Public iconPQSurvey As Boolean
    Public iconNotes As Boolean
    Public iconOther As Boolean
    ' Level -------------------
    Public AllLevels As Int32

    ' Ribbon Data Pos -----------------------------------
    Public LayersP As Boolean   'needed to properly manage the primary images even though tied to airflow
    Public LayersS As Boolean
    Public airType As Boolean


    ' BUTTONS ----------------
    Public Levels As Boolean

    ' DATA ITEMS--------------
    Private noIcons As Boolean
    ''' <summary>
    ''' These fields are Public, so they can be written directly as well as through the matching
    ''' ShowAll properties. Both paths reach the same value.
    ''' </summary>
    Public _ShowAllArrowData As Boolean
    Public _ShowAllTextData As Boolean
    Public _ShowAllNodeData As Boolean
    Public _ShowAllLiveData As Boolean

    Public transparenciesOn As Boolean
    Public iconsON As Boolean       ' used to store Icon state between sessions
    Public TexturedAirways As Boolean
    Dim treelevel As Int32 = 0


    ' properties -----------------------------------
    Public Property textData As GraphicSetting      ' maintains state of text data for each window (this includes data boxes as well as icon notes...
    Public Property textAirwayName As GraphicSetting      ' maintains state of text data for each window (this includes data boxes as well as icon notes...
    Public Property textAirwayNote As GraphicSetting      ' maintains state of text data for each window (this includes data boxes as well as icon notes...
    Public Property textNode As GraphicSetting
    Public Property textGrid As GraphicSetting
    Public Property textBoxData As GraphicSetting  '  records a status of selectable text hidden or not hidden from outside users (and Charts needs to know as well)
    Public Property textBoxMessage As GraphicSetting  '  records a status of selectable text hidden or not hidden from outside users (and Charts needs to know as well)
    Public Property textBoxLiveView As GraphicSetting
    Public Property textBoxVentlog As GraphicSetting  '  records a status of selectable text hidden or not hidden from outside users (and Charts needs to know as well)

    ''' <summary>
    ''' This is true when any of the eight text or box settings has status "on". textGrid is not
    ''' part of this test. Because Or is used rather than OrElse, all eight settings are always
    ''' read.
    ''' </summary>
    Public ReadOnly Property GetTextState As Boolean
        Get
            Return (textNode.status = "on" Or textAirwayName.status = "on" Or textAirwayNote.status = "on" Or textData.status = "on" Or textBoxData.status = "on" Or textBoxMessage.status = "on" Or textBoxLiveView.status = "on" Or textBoxVentlog.status = "on")
        End Get
    End Property

    ''' <summary>
    ''' These four settings are a subset of the GetTextState test, so whenever BoxData is True,
    ''' GetTextState is True too.
    ''' </summary>
    Public ReadOnly Property BoxData As Boolean
        Get
            Return (textBoxData.status = "on" Or textBoxMessage.status = "on" Or textBoxLiveView.status = "on" Or textBoxVentlog.status = "on")
        End Get
    End Property

    Public Property Limit As Boolean
    Public Property ShowAllArrowData As Boolean
        Get
            Return _ShowAllArrowData
        End Get
        Set(bool As Boolean)
            _ShowAllArrowData = bool
        End Set
    End Property
    Public Property ShowAllTextData As Boolean
        Get
            Return _ShowAllTextData
        End Get
        Set(bool As Boolean)
            _ShowAllTextData = bool
        End Set
    End Property

    Public Property ShowAllNodeData As Boolean
        Get
            Return _ShowAllNodeData
        End Get
        Set(bool As Boolean)
            _ShowAllNodeData = bool
        End Set
    End Property

    Public Property ShowAllLiveData As Boolean
        Get
            Return _ShowAllLiveData
        End Get
        Set(bool As Boolean)
            _ShowAllLiveData = bool
        End Set
    End Property

#Region " Toolbar options  -----------------------------------------------------------------------------------------------------------------------------------"
    ' functions to hide/show icons, admin effective state based on button state

    Public Function GetIconState() As Boolean
        ' Contaminant, radon, PQSurvey and notes icons are not checked. With only those switched
        ' on, the result is False.
        Return (arrows = True Or grid = True Or reference = True Or nodes = True Or tracks = True Or iconHeat = True Or iconGas = True Or iconOrifice = True Or iconResistance = True Or iconOther = True Or iconFan = True Or iconShock = True)
    End Function

    ''' <summary>
    ''' IconStore and IconRestore both only recompute iconsON from the current flags. Neither one
    ''' changes an icon flag.
    ''' </summary>
    Public Sub IconStore()
        iconsON = GetIconState()
    End Sub

    Public Sub IconRestore()
        iconsON = GetIconState()
    End Sub

    ''' <summary>
    ''' Clears every icon flag, including the four that GetIconState ignores, so afterwards iconsON
    ''' = False agrees with GetIconState.
    ''' </summary>
    Public Sub HideIcons()

        arrows = False
        grid = False
        reference = False
        nodes = False
        tracks = False

        iconContaminant = False
        iconRadon = False
        iconPQSurvey = False
        iconNotes = False
        iconHeat = False
        iconGas = False
        iconOrifice = False
        iconOther = False
        iconResistance = False
        iconFan = False
        iconShock = False
        ' Limit becomes True both here and in ShowIcons.
        Limit = True

        iconsON = False
    End Sub

    ''' <summary>
    ''' With all = True, this turns on every icon that GetIconState checks. With all = False, it
    ''' turns on only arrows, grid, reference, fan and shock. In both cases contaminant, radon,
    ''' PQSurvey and notes keep their previous values. Since arrows is always set, iconsON = True
    ''' agrees with GetIconState.
    ''' </summary>
    Sub ShowIcons(Optional all As Boolean = True)
        If all Then
            arrows = True
            grid = True

            nodes = True
            iconGas = True
            iconHeat = True
            iconOrifice = True
            iconResistance = True
            iconOther = True
            tracks = True
            reference = True

            iconFan = True
            iconShock = True
            Limit = True

            iconsON = True
        Else
            arrows = True
            grid = True
            reference = True

            iconFan = True
            iconShock = True
            Limit = True

            iconsON = True
        End If
    End Sub
#End Region
End Class
