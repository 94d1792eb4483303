' Dialog that passes a caller-supplied ConnectMacro to the ConnetMacros1 control and starts its
' configuration as soon as the form is shown. Macro is read only in the Shown handler, so it has
' to be assigned before the form is displayed.
Imports VentsimObjects

Public Class ConfigureMacro
    Public Sub New()
        InitializeComponent()
    End Sub

    Sub New(explorer As ModelExplorer)
        Me.Explorer = explorer
        InitializeComponent()
    End Sub

    Private Explorer As ModelExplorer
    Private SelectedMacro As VentsimObjects.ConnectMacro
    Public Property Macro As VentsimObjects.ConnectMacro
        Get
            Return Me.SelectedMacro
        End Get
        Set(value As VentsimObjects.ConnectMacro)
            Me.SelectedMacro = value
        End Set
    End Property

    Private _ShowAllEntities As Boolean = True
    Public Property ShowAll As Boolean
        Get
            Return Me._ShowAllEntities
        End Get
        Set(value As Boolean)
            Me._ShowAllEntities = value
        End Set
    End Property

    Private _AddNew As Boolean = True
    Public Property AddNew As Boolean
        Get
            Return Me._AddNew
        End Get
        Set(value As Boolean)
            Me._AddNew = value
        End Set
    End Property

    ''' <summary>
    ''' The checkbox state goes straight to the control on every change, separately from this form's
    ''' own ShowAll property.
    ''' </summary>
    Private Sub ShowAllInstances(a As Object, b As EventArgs) Handles CheckBox1.CheckedChanged
        ConnetMacros1.ShowAll = CheckBox1.Checked
    End Sub

    ''' <summary>
    ''' Like btnCloseForm, this handler only closes the form.
    ''' </summary>
    Private Sub Run_Macro(a As Object, b As EventArgs) Handles btnRunMacro.Click
        Me.Close()
    End Sub

    Private Sub macro_changed(a As Object, b As FormClosingEventArgs) Handles Me.FormClosing
    End Sub


    Private Sub SetConnect(a As Object, b As EventArgs) Handles btnCloseForm.Click
        Me.Close()
    End Sub

    Private Sub ConfigureMacro_Shown(a As Object, b As EventArgs) Handles Me.Shown
        ConnetMacros1.Macro = Me.SelectedMacro
        Dim result As Boolean = ConnetMacros1.ConfigureMacro()
        ' A False result closes the form immediately, before the user can act on it.
        If Not result Then Me.Close()

    End Sub

End Class
