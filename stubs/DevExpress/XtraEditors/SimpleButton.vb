' Stands in for DevExpress.XtraEditors.SimpleButton: a push button, here a Windows Forms Button
' whose Appearance settings are applied to it.
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Class SimpleButton
        Inherits Button

        Private ReadOnly _appearance As New AppearanceObject()

        Public Sub New()
            AddHandler _appearance.Changed, Sub(s, e) _appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
    End Class

End Namespace
