' Stands in for DevExpress.XtraEditors.TextEdit: a single-line text editor, here a Windows Forms
' TextBox. EditValue is its text; Properties (read-only, border, focus, appearance) apply to it.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class TextEdit
        Inherits TextBox

        Private ReadOnly _properties As New RepositoryItemTextEdit()

        Public Sub New()
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property

        ''' <summary>The edited value: the text, or Nothing when the box is empty.</summary>
        Public Property EditValue As Object
            Get
                If Text = "" Then Return Nothing
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse value Is DBNull.Value, "", value.ToString())
            End Set
        End Property

        Private Sub ApplyProperties()
            [ReadOnly] = _properties.ReadOnly
            TabStop = _properties.AllowFocused
            Select Case _properties.BorderStyle
                Case BorderStyles.NoBorder
                    BorderStyle = System.Windows.Forms.BorderStyle.None
                Case BorderStyles.Default, BorderStyles.Style3D
                    BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                Case Else
                    BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            End Select
            _properties.Appearance.ApplyTo(Me)
        End Sub
    End Class

End Namespace
