<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLiveView
    Inherits System.Windows.Forms.Form

#Region "Dispose"
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
#End Region

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    End Sub

#Region "Steuerelement Instanzvariablen"
    Friend WithEvents rbSimManual As RadioButton
    Friend WithEvents chkDateTo As CheckBox
    Friend WithEvents chkDateFrom As CheckBox
    Friend WithEvents DateFromVal As DateTimePicker
    Friend WithEvents Label7 As Label
    Friend WithEvents DateToVal As DateTimePicker
    Friend WithEvents Label8 As Label
    Friend WithEvents txtUpdateTime As NumericUpDown
    Friend WithEvents lblSeconds As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents rbSimInterval As RadioButton
    Friend WithEvents grpSimulationUpdate As GroupBox
    Friend WithEvents rbSimDynamic As RadioButton
    Friend WithEvents txtSimUpdateSeconds As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents rbSimSensor As RadioButton
    Friend WithEvents btnImport As Button
    Friend WithEvents btnTableFiltered As Button
    Friend WithEvents BtnCancel As Button
    Friend WithEvents ChkLogFileOn As CheckBox
    Friend WithEvents btnLogFile As Button
    Friend WithEvents grpSimulationOptions As GroupBox
    Friend WithEvents chkOverwriteLogFile As CheckBox
    Friend WithEvents chkHeatSim As CheckBox
    Friend WithEvents chkAirSim As CheckBox
    Friend WithEvents chkGasSim As CheckBox
    Friend WithEvents BtnOK As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents btnCopySource As Button
    Friend WithEvents btnRemoveSource As Button
    Friend WithEvents btnNewSQL As Button
    Friend WithEvents btnNewAccess As Button
    Friend WithEvents btnNewExcel As Button
    Friend WithEvents btnNewTXT As Button
    Friend WithEvents btnEditSource As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyConnectionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripSeparator
    Friend WithEvents PasteConnectionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearSensorDefinitionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearSensorsFromAirwaysToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripSeparator
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ClearALLToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ResetOptionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator
    Friend WithEvents chkUpdateSensorAuto As CheckBox
    Friend WithEvents btnEditSensors As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents SchemaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SensorsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UnitsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents txtFolderName As TextBox
    Friend WithEvents nmLogInterval As NumericUpDown
    Friend WithEvents lblUnitSecs As Label
    Friend WithEvents chkDPMSim As CheckBox
    Friend WithEvents chkDUSTSim As CheckBox
    Friend WithEvents Panel1 As Panel
#End Region
End Class
