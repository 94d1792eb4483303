' Stands in for DevExpress.XtraEditors.LabelControl: a text label that sizes itself to its text,
' here a Windows Forms Label whose Appearance settings are applied to it.
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Class LabelControl
        Inherits Label

        Private ReadOnly _appearance As New AppearanceObject()

        Public Sub New()
            AutoSize = True
            AddHandler _appearance.Changed, Sub(s, e) _appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
    End Class

End Namespace
