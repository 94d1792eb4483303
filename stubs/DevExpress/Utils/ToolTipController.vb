' Stands in for DevExpress.Utils.ToolTipController and DefaultToolTipController: components that
' show tooltips for controls, here through a Windows Forms ToolTip.
Imports System.ComponentModel

Namespace DevExpress.Utils

    ''' <summary>Taken by handlers that nothing raises; it carries nothing.</summary>
    Public Class ToolTipControllerGetActiveObjectInfoEventArgs
        Inherits EventArgs
    End Class

    Public Class ToolTipController
        Inherits Component

        Private ReadOnly _toolTip As New ToolTip()

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ShowShadow As Boolean

        ''' <summary>Shows the text as the control's tooltip; Nothing or empty removes it.</summary>
        Public Sub SetToolTip(control As Control, text As String)
            _toolTip.SetToolTip(control, text)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _toolTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class DefaultToolTipController
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
