Partial Public Class dlgPresets

    ''' <summary>
    ''' An entry of the dialog's preset list (mPresetItems); nothing reads its members yet.
    ''' </summary>
    Public Class PresetItem
    End Class

    ''' <summary>
    ''' Creates the controls the dialog's code touches: the tab control of the preset libraries.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tabPresets = New TabControl()
        Me.SuspendLayout()
        Me.tabPresets.Dock = DockStyle.Fill
        Me.tabPresets.Name = "tabPresets"
        Me.Controls.Add(Me.tabPresets)
        Me.Name = "dlgPresets"
        Me.ResumeLayout(False)
    End Sub

End Class
