<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgFireWizard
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    End Sub

    Friend WithEvents nmBurnPart3 As NumericUpDown
    Friend WithEvents nmBurnPart2 As NumericUpDown
    Friend WithEvents nmBurnPart1 As NumericUpDown
    Friend WithEvents cmbBurnList3 As ComboBox
    Friend WithEvents cmbBurnList2 As ComboBox
    Friend WithEvents cmbBurnList1 As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents TimeTOTAL As UserTimeControl
    Friend WithEvents TimeGrowth As UserTimeControl
    Friend WithEvents TimeDecay As UserTimeControl
    Friend WithEvents GraphFire As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TimeSustain As UserTimeControl
    Friend WithEvents Label12 As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents btnRemoveFuel As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents TimeDELAY As UserTimeControl
    Friend WithEvents Label9 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents cmbUnit1 As ComboBox
    Friend WithEvents cmbUnit3 As ComboBox
    Friend WithEvents cmbUnit2 As ComboBox
    Friend WithEvents chkO2Constrained As CheckBox
End Class
