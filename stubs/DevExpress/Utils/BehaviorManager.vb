' Stands in for DevExpress.Utils.Behaviors.BehaviorManager: a component that attaches behaviours
' to the controls of its container. The parts attach none, so it only records its container.
Imports System.ComponentModel

Namespace DevExpress.Utils.Behaviors

    Public Class BehaviorManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ContainerControl As ContainerControl

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
