Public Class DynamicSimSettingsControl
    Public Sub New()
        ' The Simulation view model type goes to the base constructor, which runs before
        ' InitializeComponent.
        MyBase.New(VentsimObjects.ViewModelType.Simulation)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Protected Overrides Sub SetDefaultEditors()

    End Sub

End Class
