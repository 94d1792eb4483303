Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AddDefinedMibeviaFan
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TreeList = New DevExpress.XtraTreeList.TreeList()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.OK_button = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_Clear = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSpecifyFan = New System.Windows.Forms.Label()
        Me.progressBar = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.cmbRegion = New System.Windows.Forms.ComboBox()
        Me.lblRegion = New System.Windows.Forms.Label()
        CType(Me.TreeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.progressBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeList
        '
        Me.TreeList.Location = New System.Drawing.Point(17, 105)
        Me.TreeList.Name = "TreeList"
        Me.TreeList.Size = New System.Drawing.Size(657, 491)
        Me.TreeList.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.CausesValidation = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(611, 61)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(63, 19)
        Me.btnCancel.TabIndex = 52
        Me.btnCancel.Text = "Cancel"
        '
        'OK_button
        '
        Me.OK_button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_button.Location = New System.Drawing.Point(611, 13)
        Me.OK_button.Name = "OK_button"
        Me.OK_button.Size = New System.Drawing.Size(63, 19)
        Me.OK_button.TabIndex = 50
        Me.OK_button.Text = "OK"
        '
        'btn_Clear
        '
        Me.btn_Clear.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btn_Clear.Location = New System.Drawing.Point(611, 37)
        Me.btn_Clear.Name = "btn_Clear"
        Me.btn_Clear.Size = New System.Drawing.Size(63, 19)
        Me.btn_Clear.TabIndex = 53
        Me.btn_Clear.Text = "Clear"
        '
        'lblSpecifyFan
        '
        Me.lblSpecifyFan.Location = New System.Drawing.Point(17, 13)
        Me.lblSpecifyFan.Name = "lblSpecifyFan"
        Me.lblSpecifyFan.Size = New System.Drawing.Size(584, 38)
        Me.lblSpecifyFan.TabIndex = 54
        Me.lblSpecifyFan.Text = "Specify the conditions to recommend improved fans.  All filters must be consistent" &
    " with the performance map - you cannot select an impossible performance target"
        '
        'progressBar
        '
        Me.progressBar.EditValue = 0
        Me.progressBar.Location = New System.Drawing.Point(394, 78)
        Me.progressBar.Name = "progressBar"
        Me.progressBar.Properties.AllowFocused = False
        Me.progressBar.Properties.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.progressBar.Properties.ShowTitle = True
        Me.progressBar.Properties.Stopped = True
        Me.progressBar.Size = New System.Drawing.Size(280, 19)
        Me.progressBar.TabIndex = 59
        '
        'cmbRegion
        '
        Me.cmbRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRegion.FormattingEnabled = True
        Me.cmbRegion.Location = New System.Drawing.Point(489, 78)
        Me.cmbRegion.Name = "cmbRegion"
        Me.cmbRegion.Size = New System.Drawing.Size(121, 21)
        Me.cmbRegion.TabIndex = 62
        '
        'lblRegion
        '
        Me.lblRegion.Location = New System.Drawing.Point(434, 83)
        Me.lblRegion.Name = "lblRegion"
        Me.lblRegion.Size = New System.Drawing.Size(48, 13)
        Me.lblRegion.TabIndex = 60
        Me.lblRegion.Text = "Region"
        '
        'AddDefinedMibeviaFan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 608)
        Me.Controls.Add(Me.cmbRegion)
        Me.Controls.Add(Me.lblRegion)
        Me.Controls.Add(Me.progressBar)
        Me.Controls.Add(Me.lblSpecifyFan)
        Me.Controls.Add(Me.btn_Clear)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.OK_button)
        Me.Controls.Add(Me.TreeList)
        Me.Name = "AddDefinedMibeviaFan"
        Me.Text = "Add Defined Fan Specification - Mibevia"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TreeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.progressBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TreeList As DevExpress.XtraTreeList.TreeList
    Friend WithEvents btnCancel As SimpleButton
    Friend WithEvents OK_button As SimpleButton
    Friend WithEvents btn_Clear As SimpleButton
    Friend WithEvents lblSpecifyFan As Label
    Friend WithEvents progressBar As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents cmbRegion As System.Windows.Forms.ComboBox
    Public WithEvents lblRegion As System.Windows.Forms.Label
End Class
