' Stands in for DevExpress.XtraEditors.ToggleSwitch: an on/off switch, here a Windows Forms CheckBox
' drawn as a button whose text is Properties.OnText or OffText. IsOn is its checked state.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class ToggleSwitch
        Inherits CheckBox
        Implements ISupportInitialize

        Private ReadOnly _properties As New RepositoryItemToggleSwitch()

        Public Sub New()
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
            ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemToggleSwitch
            Get
                Return _properties
            End Get
        End Property

        Public Property IsOn As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        ''' <summary>True when on. Accepts a Boolean, DefaultBoolean or their text when set.</summary>
        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                If TypeOf value Is DefaultBoolean Then
                    Checked = (CType(value, DefaultBoolean) = DefaultBoolean.True)
                ElseIf value Is Nothing OrElse value Is DBNull.Value Then
                    Checked = False
                Else
                    Checked = CBool(value)
                End If
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            Text = If(Checked, _properties.OnText, _properties.OffText)
        End Sub

        ''' <summary>
        ''' In this stub BeginInit and EndInit do nothing, so each property change applies at once,
        ''' unlike DevExpress, where an editor holds back property updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Sub ApplyProperties()
            Text = If(Checked, _properties.OnText, _properties.OffText)
            TabStop = _properties.AllowFocused
            AutoCheck = Not _properties.ReadOnly
            _properties.Appearance.ApplyTo(Me)
        End Sub
    End Class

End Namespace
