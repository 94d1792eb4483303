' Stands in for the DevExpress.XtraEditors.Repository items: the settings ("Properties") of an
' editor, either owned by one editor control or shared as a grid column's in-place editor. Each
' change raises PropertiesChanged so the owning editor applies it to its Windows Forms control.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _appearance As New AppearanceObject()
        Private _allowFocused As Boolean = True
        Private _readOnly As Boolean
        Private _borderColor As Color = Color.Empty
        Private _initCount As Integer

        Public Event PropertiesChanged As EventHandler

        Public Sub New()
            AddHandler _appearance.Changed, Sub(s, e) OnPropertiesChanged()
        End Sub

        Public Property Name As String
        Public Property AutoHeight As Boolean = True

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        ''' <summary>False keeps the editor from taking the focus.</summary>
        Public Property AllowFocused As Boolean
            Get
                Return _allowFocused
            End Get
            Set(value As Boolean)
                _allowFocused = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                OnPropertiesChanged()
            End Set
        End Property

        Protected Sub OnPropertiesChanged()
            If _initCount = 0 Then RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            OnPropertiesChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _borderStyle As BorderStyles = BorderStyles.Default

        Public Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemTextEdit

        Private _textEditStyle As TextEditStyles = TextEditStyles.Standard
        Private _dropDownRows As Integer = 7
        Private _sorted As Boolean

        Public Property TextEditStyle As TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(value As TextEditStyles)
                _textEditStyle = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property DropDownRows As Integer
            Get
                Return _dropDownRows
            End Get
            Set(value As Integer)
                _dropDownRows = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property Sorted As Boolean
            Get
                Return _sorted
            End Get
            Set(value As Boolean)
                _sorted = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>Typing selects the first item that starts with the typed text.</summary>
        Public Property IncrementalSearch As Boolean
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemTextEdit

        ''' <summary>Never turns the editor into a plain text cell with no list to open.</summary>
        Public Property ShowDropDown As ShowDropDown = ShowDropDown.SingleClick
    End Class

    ''' <summary>
    ''' Unlike the DevExpress RepositoryItemSpinEdit, which has MinValue and MaxValue limits, this
    ''' stub keeps no range of its own.
    ''' </summary>
    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemTextEdit

        Private _increment As Decimal = 1D
        Private ReadOnly _displayFormat As New FormatInfo()
        Private ReadOnly _editFormat As New FormatInfo()

        Public Sub New()
            AddHandler _displayFormat.Changed, Sub(s, e) OnPropertiesChanged()
            AddHandler _editFormat.Changed, Sub(s, e) OnPropertiesChanged()
        End Sub

        Public Property Increment As Decimal
            Get
                Return _increment
            End Get
            Set(value As Decimal)
                _increment = value
                OnPropertiesChanged()
            End Set
        End Property

        Public ReadOnly Property DisplayFormat As FormatInfo
            Get
                Return _displayFormat
            End Get
        End Property

        Public ReadOnly Property EditFormat As FormatInfo
            Get
                Return _editFormat
            End Get
        End Property

        ''' <summary>True commits the typed value when Enter is pressed.</summary>
        Public Property ValidateOnEnterKey As Boolean
    End Class

    ''' <summary>
    ''' In this stub the color edit adds nothing to the text edit settings, unlike DevExpress, whose
    ''' RepositoryItemColorEdit has color settings of its own such as StoreColorAsInteger.
    ''' </summary>
    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String = ""

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Private ReadOnly _items As New RadioGroupItemCollection()
        Private _columns As Integer

        Public Sub New()
            AddHandler _items.CollectionChanged, Sub(s, e) OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Items As RadioGroupItemCollection
            Get
                Return _items
            End Get
        End Property

        ''' <summary>Number of columns the buttons are laid out in; 0 puts all on one row.</summary>
        Public Property Columns As Integer
            Get
                Return _columns
            End Get
            Set(value As Integer)
                _columns = value
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItem

        Private _onText As String = "On"
        Private _offText As String = "Off"

        Public Property OnText As String
            Get
                Return _onText
            End Get
            Set(value As String)
                _onText = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        Public Property OffText As String
            Get
                Return _offText
            End Get
            Set(value As String)
                _offText = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItem

        Private _stopped As Boolean
        Private _showTitle As Boolean
        Private _contentAlignment As ContentAlignment = ContentAlignment.MiddleCenter

        ''' <summary>True halts the moving marquee.</summary>
        Public Property Stopped As Boolean
            Get
                Return _stopped
            End Get
            Set(value As Boolean)
                _stopped = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ShowTitle As Boolean
            Get
                Return _showTitle
            End Get
            Set(value As Boolean)
                _showTitle = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ContentAlignment As ContentAlignment
            Get
                Return _contentAlignment
            End Get
            Set(value As ContentAlignment)
                _contentAlignment = value
                OnPropertiesChanged()
            End Set
        End Property
    End Class

End Namespace
