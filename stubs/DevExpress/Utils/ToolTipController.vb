' Stands in for DevExpress.Utils.ToolTipController and DefaultToolTipController: components that
' show tooltips for controls, here through a Windows Forms ToolTip.
Imports System.ComponentModel

Namespace DevExpress.Utils

    Public Class ToolTipControllerGetActiveObjectInfoEventArgs
        Inherits EventArgs

        Public Sub New(selectedControl As Control, controlMousePosition As Point)
            Me.SelectedControl = selectedControl
            Me.ControlMousePosition = controlMousePosition
        End Sub

        Public ReadOnly Property SelectedControl As Control
        Public ReadOnly Property ControlMousePosition As Point
        ''' <summary>Text a handler sets to show for the object under the mouse.</summary>
        Public Property Info As String
    End Class

    Public Class ToolTipController
        Inherits Component

        Private ReadOnly _toolTip As New ToolTip()

        Public Event GetActiveObjectInfo As EventHandler(Of ToolTipControllerGetActiveObjectInfoEventArgs)

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ShowShadow As Boolean

        ''' <summary>Shows the text as the control's tooltip; Nothing or empty removes it.</summary>
        Public Sub SetToolTip(control As Control, text As String)
            _toolTip.SetToolTip(control, text)
            If control IsNot Nothing Then
                RemoveHandler control.MouseHover, AddressOf OnControlMouseHover
                AddHandler control.MouseHover, AddressOf OnControlMouseHover
            End If
        End Sub

        Private Sub OnControlMouseHover(sender As Object, e As EventArgs)
            Dim hovered = TryCast(sender, Control)
            If hovered Is Nothing Then Return
            Dim args As New ToolTipControllerGetActiveObjectInfoEventArgs(hovered, hovered.PointToClient(Control.MousePosition))
            RaiseEvent GetActiveObjectInfo(Me, args)
            If Not String.IsNullOrEmpty(args.Info) Then _toolTip.SetToolTip(hovered, args.Info)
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
