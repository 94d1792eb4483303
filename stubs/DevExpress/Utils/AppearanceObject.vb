' Stands in for DevExpress.Utils.AppearanceObject and its Options and TextOptions: the colours,
' font and text layout a control or a grid cell paints with. Setting a value also sets its Use
' flag; ApplyTo copies the used values onto a Windows Forms control or cell style.
Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum HKeyPrefix
        [Default]
        None
        Show
        Hide
    End Enum

    Public Class AppearanceOptions
        Private ReadOnly _owner As AppearanceObject
        Private _useBackColor As Boolean
        Private _useForeColor As Boolean
        Private _useFont As Boolean
        Private _useBorderColor As Boolean
        Private _useTextOptions As Boolean

        Friend Sub New(owner As AppearanceObject)
            _owner = owner
        End Sub

        Public Property UseBackColor As Boolean
            Get
                Return _useBackColor
            End Get
            Set(value As Boolean)
                _useBackColor = value
                _owner.OnChanged()
            End Set
        End Property

        Public Property UseForeColor As Boolean
            Get
                Return _useForeColor
            End Get
            Set(value As Boolean)
                _useForeColor = value
                _owner.OnChanged()
            End Set
        End Property

        Public Property UseFont As Boolean
            Get
                Return _useFont
            End Get
            Set(value As Boolean)
                _useFont = value
                _owner.OnChanged()
            End Set
        End Property

        Public Property UseBorderColor As Boolean
            Get
                Return _useBorderColor
            End Get
            Set(value As Boolean)
                _useBorderColor = value
                _owner.OnChanged()
            End Set
        End Property

        Public Property UseTextOptions As Boolean
            Get
                Return _useTextOptions
            End Get
            Set(value As Boolean)
                _useTextOptions = value
                _owner.OnChanged()
            End Set
        End Property
    End Class

    Public Class TextOptions
        Private ReadOnly _owner As AppearanceObject
        Private _hAlignment As HorzAlignment = HorzAlignment.Default
        Private _hotkeyPrefix As HKeyPrefix = HKeyPrefix.Default

        Friend Sub New(owner As AppearanceObject)
            _owner = owner
        End Sub

        Public Property HAlignment As HorzAlignment
            Get
                Return _hAlignment
            End Get
            Set(value As HorzAlignment)
                _hAlignment = value
                _owner.Options.UseTextOptions = True
            End Set
        End Property

        Public Property HotkeyPrefix As HKeyPrefix
            Get
                Return _hotkeyPrefix
            End Get
            Set(value As HKeyPrefix)
                _hotkeyPrefix = value
                _owner.Options.UseTextOptions = True
            End Set
        End Property
    End Class

    Public Class AppearanceObject
        Private _backColor As Color = Color.Empty
        Private _foreColor As Color = Color.Empty
        Private _borderColor As Color = Color.Empty
        Private _font As Font
        Private ReadOnly _options As AppearanceOptions
        Private ReadOnly _textOptions As TextOptions

        ''' <summary>Raised whenever a value or a Use flag changes.</summary>
        Public Event Changed As EventHandler

        Public Sub New()
            _options = New AppearanceOptions(Me)
            _textOptions = New TextOptions(Me)
        End Sub

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                Options.UseBackColor = Not value.IsEmpty
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                Options.UseForeColor = Not value.IsEmpty
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Options.UseBorderColor = Not value.IsEmpty
            End Set
        End Property

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                Options.UseFont = value IsNot Nothing
            End Set
        End Property

        Public ReadOnly Property Options As AppearanceOptions
            Get
                Return _options
            End Get
        End Property

        Public ReadOnly Property TextOptions As TextOptions
            Get
                Return _textOptions
            End Get
        End Property

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Copies the used values onto the control. A colour the control cannot show (a
        ''' transparent back colour on a text box) is left out.
        ''' </summary>
        Public Sub ApplyTo(control As Control)
            ' Only these appearance values reach the Windows Forms control: back and fore colour,
            ' font, a button's flat border colour, and horizontal alignment and mnemonic use.
            ' Every other setting DevExpress would paint with has no effect in this stub.
            If control Is Nothing Then Return
            If Options.UseBackColor Then
                Try
                    control.BackColor = BackColor
                Catch ex As ArgumentException
                End Try
            End If
            If Options.UseForeColor Then control.ForeColor = ForeColor
            If Options.UseFont AndAlso Font IsNot Nothing Then control.Font = Font
            If Options.UseBorderColor AndAlso TypeOf control Is ButtonBase Then
                ' Windows Forms rejects a transparent flat border colour, so only fully opaque
                ' colours are copied. The colour shows only on a button whose FlatStyle is Flat.
                If Not BorderColor.IsEmpty AndAlso BorderColor.A = 255 Then
                    DirectCast(control, ButtonBase).FlatAppearance.BorderColor = BorderColor
                End If
            End If
            If Options.UseTextOptions Then
                Dim align As ContentAlignment? = Nothing
                Select Case TextOptions.HAlignment
                    Case HorzAlignment.Near : align = ContentAlignment.MiddleLeft
                    Case HorzAlignment.Center : align = ContentAlignment.MiddleCenter
                    Case HorzAlignment.Far : align = ContentAlignment.MiddleRight
                End Select
                If align.HasValue Then
                    If TypeOf control Is Label Then DirectCast(control, Label).TextAlign = align.Value
                    If TypeOf control Is ButtonBase Then DirectCast(control, ButtonBase).TextAlign = align.Value
                    If TypeOf control Is TextBox Then
                        Dim tb = DirectCast(control, TextBox)
                        tb.TextAlign = If(TextOptions.HAlignment = HorzAlignment.Far, HorizontalAlignment.Right,
                                          If(TextOptions.HAlignment = HorzAlignment.Center, HorizontalAlignment.Center, HorizontalAlignment.Left))
                    End If
                End If
                ' None and Hide both turn mnemonics off here, so a Hide label shows its ampersand
                ' literally. In DevExpress, Hide keeps the hotkey working and only hides the
                ' underline.
                If TypeOf control Is Label AndAlso TextOptions.HotkeyPrefix <> HKeyPrefix.Default Then
                    DirectCast(control, Label).UseMnemonic = (TextOptions.HotkeyPrefix = HKeyPrefix.Show)
                End If
            End If
        End Sub

        ''' <summary>Copies the used colours and font onto a grid cell style.</summary>
        Public Sub ApplyTo(style As DataGridViewCellStyle)
            If style Is Nothing Then Return
            If Options.UseBackColor AndAlso Not BackColor.IsEmpty Then style.BackColor = BackColor
            If Options.UseForeColor AndAlso Not ForeColor.IsEmpty Then style.ForeColor = ForeColor
            If Options.UseFont AndAlso Font IsNot Nothing Then style.Font = Font
        End Sub
    End Class

End Namespace
