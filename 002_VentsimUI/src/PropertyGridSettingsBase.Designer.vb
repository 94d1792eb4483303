<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PropertyGridSettingsBase
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.propertyGrid = New DevExpress.XtraVerticalGrid.PropertyGridControl()
        CType(Me.propertyGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PropertyGrid
        '
        Me.propertyGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.propertyGrid.Location = New System.Drawing.Point(0, 0)
        Me.propertyGrid.LookAndFeel.UseDefaultLookAndFeel = False
        Me.propertyGrid.MinimumSize = New System.Drawing.Size(21, 1)
        Me.propertyGrid.Name = "propertyGrid"
        Me.propertyGrid.OptionsBehavior.ResizeHeaderPanel = False
        Me.propertyGrid.OptionsPrint.AutoWidth = False
        Me.propertyGrid.OptionsPrint.UsePrintStyles = True
        Me.propertyGrid.Size = New System.Drawing.Size(529, 579)
        Me.propertyGrid.TabIndex = 0
        '
        'PropertyGridSettingsBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.propertyGrid)
        Me.Name = "PropertyGridSettingsBase"
        Me.Size = New System.Drawing.Size(529, 579)
        CType(Me.propertyGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents propertyGrid As DevExpress.XtraVerticalGrid.PropertyGridControl
End Class
