<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class frmAboutBox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAboutBox))
        Me.valvatecLogo = New System.Windows.Forms.PictureBox()
        Me.lblEducationUseOnly = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblBuild = New System.Windows.Forms.Label()
        Me.txtLicenseType = New System.Windows.Forms.Label()
        Me.txtLicenseNumber = New System.Windows.Forms.Label()
        Me.txtSite = New System.Windows.Forms.Label()
        Me.txtCompany = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Version = New System.Windows.Forms.Label()
        Me.Copyright = New System.Windows.Forms.Label()
        Me.LblType = New System.Windows.Forms.Label()
        Me.lblSite = New System.Windows.Forms.Label()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.ApplicationTitle = New System.Windows.Forms.Label()
        Me.lblMaintExpiry = New System.Windows.Forms.Label()
        Me.LinkVentsim = New System.Windows.Forms.LinkLabel()
        Me.logoPictureBox = New System.Windows.Forms.PictureBox()
        CType(Me.valvatecLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'valvatecLogo
        '
        Me.valvatecLogo.Image = Global.VentsimUI.My.Resources.Resources.Ventsim_Visual_3_200px
        Me.valvatecLogo.Location = New System.Drawing.Point(13, 46)
        Me.valvatecLogo.Name = "valvatecLogo"
        Me.valvatecLogo.Size = New System.Drawing.Size(150, 44)
        Me.valvatecLogo.TabIndex = 18
        Me.valvatecLogo.TabStop = False
        '
        'lblEducationUseOnly
        '
        Me.lblEducationUseOnly.Location = New System.Drawing.Point(237, 508)
        Me.lblEducationUseOnly.Name = "lblEducationUseOnly"
        Me.lblEducationUseOnly.Size = New System.Drawing.Size(400, 28)
        Me.lblEducationUseOnly.TabIndex = 68
        Me.lblEducationUseOnly.Text = "This program is for educational use only"
        Me.lblEducationUseOnly.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.VentsimUI.My.Resources.Resources.PribeVex_Temp
        Me.PictureBox3.Location = New System.Drawing.Point(502, 46)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(130, 44)
        Me.PictureBox3.TabIndex = 77
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(347, 46)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(120, 44)
        Me.PictureBox2.TabIndex = 76
        Me.PictureBox2.TabStop = False
        '
        'lblBuild
        '
        Me.lblBuild.AutoSize = True
        Me.lblBuild.Location = New System.Drawing.Point(13, 461)
        Me.lblBuild.Name = "lblBuild"
        Me.lblBuild.Size = New System.Drawing.Size(79, 16)
        Me.lblBuild.TabIndex = 18
        Me.lblBuild.Text = "Build Type:"
        Me.lblBuild.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLicenseType
        '
        Me.txtLicenseType.ForeColor = System.Drawing.Color.Gray
        Me.txtLicenseType.Location = New System.Drawing.Point(130, 425)
        Me.txtLicenseType.Name = "txtLicenseType"
        Me.txtLicenseType.Size = New System.Drawing.Size(146, 16)
        Me.txtLicenseType.TabIndex = 69
        Me.txtLicenseType.Text = "txtLicenseType"
        Me.txtLicenseType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLicenseNumber
        '
        Me.txtLicenseNumber.ForeColor = System.Drawing.Color.Gray
        Me.txtLicenseNumber.Location = New System.Drawing.Point(130, 447)
        Me.txtLicenseNumber.Name = "txtLicenseNumber"
        Me.txtLicenseNumber.Size = New System.Drawing.Size(146, 16)
        Me.txtLicenseNumber.TabIndex = 71
        Me.txtLicenseNumber.Text = "txtLicenseNumber"
        '
        'txtSite
        '
        Me.txtSite.ForeColor = System.Drawing.Color.Gray
        Me.txtSite.Location = New System.Drawing.Point(467, 425)
        Me.txtSite.Name = "txtSite"
        Me.txtSite.Size = New System.Drawing.Size(135, 16)
        Me.txtSite.TabIndex = 75
        Me.txtSite.Text = "txtSite"
        '
        'txtCompany
        '
        Me.txtCompany.ForeColor = System.Drawing.Color.Gray
        Me.txtCompany.Location = New System.Drawing.Point(467, 405)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(135, 16)
        Me.txtCompany.TabIndex = 74
        Me.txtCompany.Text = "txtCompany"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(384, 461)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(218, 28)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "db_c9c021fe-8835-46f0-8c37-8a1c5f739864"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Version
        '
        Me.Version.Location = New System.Drawing.Point(11, 244)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(600, 16)
        Me.Version.TabIndex = 0
        Me.Version.Text = "Version"
        Me.Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Copyright
        '
        Me.Copyright.Location = New System.Drawing.Point(17, 288)
        Me.Copyright.Name = "Copyright"
        Me.Copyright.Size = New System.Drawing.Size(600, 44)
        Me.Copyright.TabIndex = 21
        Me.Copyright.Text = "Copyright"
        Me.Copyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblType
        '
        Me.LblType.Location = New System.Drawing.Point(11, 276)
        Me.LblType.Name = "LblType"
        Me.LblType.Size = New System.Drawing.Size(600, 1)
        Me.LblType.TabIndex = 20
        Me.LblType.Text = "TypeDesc"
        Me.LblType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSite
        '
        Me.lblSite.AutoSize = True
        Me.lblSite.Location = New System.Drawing.Point(347, 425)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(105, 16)
        Me.lblSite.TabIndex = 73
        Me.lblSite.Text = "Minesite / Unit:"
        Me.lblSite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        Me.lblCompany.Location = New System.Drawing.Point(347, 405)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(67, 16)
        Me.lblCompany.TabIndex = 72
        Me.lblCompany.Text = "Company:"
        Me.lblCompany.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ApplicationTitle
        '
        Me.ApplicationTitle.AutoSize = True
        Me.ApplicationTitle.Location = New System.Drawing.Point(13, 9)
        Me.ApplicationTitle.Name = "ApplicationTitle"
        Me.ApplicationTitle.Size = New System.Drawing.Size(95, 16)
        Me.ApplicationTitle.TabIndex = 19
        Me.ApplicationTitle.Text = "ApplicationTitle"
        Me.ApplicationTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMaintExpiry
        '
        Me.lblMaintExpiry.Location = New System.Drawing.Point(272, 461)
        Me.lblMaintExpiry.Name = "lblMaintExpiry"
        Me.lblMaintExpiry.Size = New System.Drawing.Size(104, 28)
        Me.lblMaintExpiry.TabIndex = 70
        Me.lblMaintExpiry.Text = "Maintenance Expires on"
        Me.lblMaintExpiry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkVentsim
        '
        Me.LinkVentsim.Location = New System.Drawing.Point(17, 332)
        Me.LinkVentsim.Name = "LinkVentsim"
        Me.LinkVentsim.Size = New System.Drawing.Size(600, 60)
        Me.LinkVentsim.TabIndex = 22
        Me.LinkVentsim.TabStop = True
        Me.LinkVentsim.Text = "www.vendor.example support@vendor.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Phone: 1 555 010 0199" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LinkVentsim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'logoPictureBox
        '
        Me.logoPictureBox.Location = New System.Drawing.Point(13, 117)
        Me.logoPictureBox.Name = "logoPictureBox"
        Me.logoPictureBox.Size = New System.Drawing.Size(618, 120)
        Me.logoPictureBox.TabIndex = 16
        Me.logoPictureBox.TabStop = False
        '
        'frmAboutBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 548)
        Me.Controls.Add(Me.valvatecLogo)
        Me.Controls.Add(Me.lblEducationUseOnly)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.lblBuild)
        Me.Controls.Add(Me.txtLicenseType)
        Me.Controls.Add(Me.txtLicenseNumber)
        Me.Controls.Add(Me.txtSite)
        Me.Controls.Add(Me.txtCompany)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.Copyright)
        Me.Controls.Add(Me.LblType)
        Me.Controls.Add(Me.lblSite)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.ApplicationTitle)
        Me.Controls.Add(Me.lblMaintExpiry)
        Me.Controls.Add(Me.LinkVentsim)
        Me.Controls.Add(Me.logoPictureBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Global.VentsimUI.My.Resources.Resources.mineManagement
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAboutBox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "AboutBox1"
        CType(Me.valvatecLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents valvatecLogo As PictureBox
    Friend WithEvents lblEducationUseOnly As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents lblBuild As Label
    Friend WithEvents txtLicenseType As Label
    Friend WithEvents txtLicenseNumber As Label
    Friend WithEvents txtSite As Label
    Friend WithEvents txtCompany As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Version As Label
    Friend WithEvents Copyright As Label
    Friend WithEvents LblType As Label
    Friend WithEvents lblSite As Label
    Friend WithEvents lblCompany As Label
    Friend WithEvents ApplicationTitle As Label
    Friend WithEvents lblMaintExpiry As Label
    Friend WithEvents LinkVentsim As LinkLabel
    Friend WithEvents logoPictureBox As PictureBox
End Class
