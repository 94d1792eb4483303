<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgBuildRamp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
    Friend WithEvents btnPreview As System.Windows.Forms.Button
    Public WithEvents txtZ As System.Windows.Forms.TextBox
    Public WithEvents txtY As System.Windows.Forms.TextBox
    Public WithEvents txtX As System.Windows.Forms.TextBox
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents txtHeight As System.Windows.Forms.TextBox
    Public WithEvents LbuHeight As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents txtRadius As System.Windows.Forms.TextBox
    Public WithEvents lblDiameter As System.Windows.Forms.Label
    Public WithEvents txtStraight1 As System.Windows.Forms.TextBox
    Public WithEvents txtGradient As System.Windows.Forms.TextBox
    Friend WithEvents btnBuild As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents txtSegments As System.Windows.Forms.TextBox
    Public WithEvents LbuStraight As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtBearing As System.Windows.Forms.TextBox
    Public WithEvents lbuBearing As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkClockwise As System.Windows.Forms.CheckBox
    Public WithEvents txtStraight2 As System.Windows.Forms.TextBox
    Public WithEvents txtRadius2 As System.Windows.Forms.TextBox
    Public WithEvents lbuRadius As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents cmbRampSlope As System.Windows.Forms.ComboBox
    Public WithEvents lbuCoords As Label
End Class
