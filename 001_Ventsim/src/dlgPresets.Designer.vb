<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgPresets
    Inherits System.Windows.Forms.Form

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    End Sub

    Friend WithEvents MenuStrip1 As MenuStripEx
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SortByIndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CreateStaticViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuPrintSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuPrintPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents HighlightAirwaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAirwaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAirwaysToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HighlightAirwaysToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabFans As System.Windows.Forms.TabPage
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents DataGridFan As System.Windows.Forms.DataGridView
    Friend WithEvents clnFanName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnFanInUse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnFanDens As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnFanDiam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnFanArea As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnFanRevP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnFanRevQ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnFanRPM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tabAirType As System.Windows.Forms.TabPage
    Friend WithEvents DataGridAirType As System.Windows.Forms.DataGridView
    Friend WithEvents TabLayerS As System.Windows.Forms.TabPage
    Friend WithEvents DataGridLayerSec As System.Windows.Forms.DataGridView
    Friend WithEvents tabLayerP As System.Windows.Forms.TabPage
    Friend WithEvents DataGridLayerPrimary As System.Windows.Forms.DataGridView
    Friend WithEvents TabRockType As System.Windows.Forms.TabPage
    Friend WithEvents DataGridRock As System.Windows.Forms.DataGridView
    Friend WithEvents TabHeat As System.Windows.Forms.TabPage
    Friend WithEvents dataGridHeat As System.Windows.Forms.DataGridView
    Friend WithEvents TabShockL As System.Windows.Forms.TabPage
    Friend WithEvents dataGridShockL As System.Windows.Forms.DataGridView
    Friend WithEvents TabFriction As System.Windows.Forms.TabPage
    Friend WithEvents DataGridFriction As System.Windows.Forms.DataGridView
    Friend WithEvents TabResist As System.Windows.Forms.TabPage
    Friend WithEvents dataGridRes As System.Windows.Forms.DataGridView
    Friend WithEvents tabPresets As System.Windows.Forms.TabControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TabStope As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreateImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabAirway As System.Windows.Forms.TabPage
    Friend WithEvents DataGridTunnel As DataGridViewEx
    Friend WithEvents tabProfiles As System.Windows.Forms.TabPage
    Friend WithEvents dataGridProfile As System.Windows.Forms.DataGridView
    Friend WithEvents TabSensor As System.Windows.Forms.TabPage
    Friend WithEvents datagridSensor As System.Windows.Forms.DataGridView
    Friend WithEvents TabLeakage As System.Windows.Forms.TabPage
    Friend WithEvents DataGridLeakage As System.Windows.Forms.DataGridView
    Friend WithEvents clnLeakName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnLeakValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabFire As System.Windows.Forms.TabPage
    Friend WithEvents datagridCombust As System.Windows.Forms.DataGridView
    Friend WithEvents TabWetnessFraction As System.Windows.Forms.TabPage
    Friend WithEvents dataGridWet As System.Windows.Forms.DataGridView
    Friend WithEvents clnWetName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnWetFraction As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnNShock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnShockName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnShockLValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnShockFactorValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnSComment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tabGas As System.Windows.Forms.TabPage
    Friend WithEvents dataGridGas As System.Windows.Forms.DataGridView
    Friend WithEvents colGasName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnslayerCount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnSLayerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnSLayerSetting As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents clnSColour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnPlayerCount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnPLayerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnPLayerSetting As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents clnPColor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabVentFire As System.Windows.Forms.TabPage
    Friend WithEvents dataGridVentFire As System.Windows.Forms.DataGridView
    Friend WithEvents EditPresetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FindAirwaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindAirwaysToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents clnComName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnComDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnComDensity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnComHeatC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnComO2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnComyCO2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnComYCOMin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnComYCO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnComyH2O As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnComyNOX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnComyNH3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnComyCH4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnComySoot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mnuCamera As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents clnHeatName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnHeatCount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnDieselEmission As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnHeatNoXEmission As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnHeatCOEmission As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnHeatDiesel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnHeatSens As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnHeatLatent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnHeatMoistureP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnHeatRefrig As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnHatLinear As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnHeatLinLat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DieselHeatL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnMoistureL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnOxidise As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnHComment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TabDuct As System.Windows.Forms.TabPage
    Friend WithEvents DataGridDuct As System.Windows.Forms.DataGridView
    Friend WithEvents TabRegulator As System.Windows.Forms.TabPage
    Friend WithEvents DataGridRegulator As System.Windows.Forms.DataGridView
    Friend WithEvents clnRegulatorNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRegulatorName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRegulatorOpeningTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRegulatorClosingTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRegulatorFittingShockLoss As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRegulatorFittingDiameter As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRegulatorFittingArea As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRegulatorFittingPerimeter As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnDuctName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnDuctThickness As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnDuctThermalConductivity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnDuctInsulationThickness As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnDuctInsulationThermalConductivity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnNFriction As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnFrictionName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnFrictionValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRoughnessValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRefKDensity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnKComment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnProfInUse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnProfName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnProfString As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents clnProfDimensionType As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents clnProfSmooth As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents clnAirTypeCount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnAirTypeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnAirSet As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents clnAirColor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnFlowCoeff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents clnRockName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRockInUse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRockConduct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRockSpecHeat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRockDiffuse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRockDensity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRockSurfaceTemp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRockGeothermal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRInuse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClnResistanceName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnResistanceValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnRefRDensity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnResStrength As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnResVal2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClnResLinear As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents clnResNoThoroughfare2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents clnRComment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnVentFireNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnVentFireName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnVentFireEvents As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnVentFireComments As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
