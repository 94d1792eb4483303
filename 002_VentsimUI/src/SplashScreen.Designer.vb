<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblUpgrade = New System.Windows.Forms.Label()
        Me.LblLicExpiry = New System.Windows.Forms.Label()
        Me.Version = New System.Windows.Forms.Label()
        Me.Copyright = New System.Windows.Forms.Label()
        Me.LblLicenseUse = New System.Windows.Forms.Label()
        Me.LblType = New System.Windows.Forms.Label()
        Me.LblLicenseTo = New System.Windows.Forms.Label()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.lblSite = New System.Windows.Forms.Label()
        Me.ApplicationTitle = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.resellerLogo = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resellerLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblUpgrade
        '
        Me.LblUpgrade.BackColor = System.Drawing.Color.Transparent
        Me.LblUpgrade.Location = New System.Drawing.Point(168, 2)
        Me.LblUpgrade.Name = "LblUpgrade"
        Me.LblUpgrade.Size = New System.Drawing.Size(240, 56)
        Me.LblUpgrade.TabIndex = 35
        Me.LblUpgrade.Text = "You are running Ventsim Autofill."
        '
        'LblLicExpiry
        '
        Me.LblLicExpiry.BackColor = System.Drawing.Color.Transparent
        Me.LblLicExpiry.Location = New System.Drawing.Point(7, 250)
        Me.LblLicExpiry.Name = "LblLicExpiry"
        Me.LblLicExpiry.Size = New System.Drawing.Size(160, 16)
        Me.LblLicExpiry.TabIndex = 29
        Me.LblLicExpiry.Text = "Maintenance Expires:"
        '
        'Version
        '
        Me.Version.BackColor = System.Drawing.Color.Transparent
        Me.Version.Location = New System.Drawing.Point(3, 58)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(160, 15)
        Me.Version.TabIndex = 16
        '
        'Copyright
        '
        Me.Copyright.BackColor = System.Drawing.Color.Transparent
        Me.Copyright.Location = New System.Drawing.Point(172, 260)
        Me.Copyright.Name = "Copyright"
        Me.Copyright.Size = New System.Drawing.Size(236, 17)
        Me.Copyright.TabIndex = 17
        Me.Copyright.Text = "Copyright"
        '
        'LblLicenseUse
        '
        Me.LblLicenseUse.BackColor = System.Drawing.Color.Transparent
        Me.LblLicenseUse.Location = New System.Drawing.Point(5, 235)
        Me.LblLicenseUse.Name = "LblLicenseUse"
        Me.LblLicenseUse.Size = New System.Drawing.Size(397, 16)
        Me.LblLicenseUse.TabIndex = 27
        Me.LblLicenseUse.Text = "License is for ..."
        '
        'LblType
        '
        Me.LblType.BackColor = System.Drawing.Color.Transparent
        Me.LblType.Location = New System.Drawing.Point(6, 207)
        Me.LblType.Name = "LblType"
        Me.LblType.Size = New System.Drawing.Size(398, 16)
        Me.LblType.TabIndex = 25
        Me.LblType.Text = "Type"
        '
        'LblLicenseTo
        '
        Me.LblLicenseTo.BackColor = System.Drawing.Color.Transparent
        Me.LblLicenseTo.Location = New System.Drawing.Point(6, 178)
        Me.LblLicenseTo.Name = "LblLicenseTo"
        Me.LblLicenseTo.Size = New System.Drawing.Size(397, 16)
        Me.LblLicenseTo.TabIndex = 22
        Me.LblLicenseTo.Text = "..."
        '
        'lblCompany
        '
        Me.lblCompany.BackColor = System.Drawing.Color.Transparent
        Me.lblCompany.Location = New System.Drawing.Point(6, 163)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(398, 16)
        Me.lblCompany.TabIndex = 19
        Me.lblCompany.Text = "Company Name"
        '
        'lblSite
        '
        Me.lblSite.BackColor = System.Drawing.Color.Transparent
        Me.lblSite.Location = New System.Drawing.Point(6, 148)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(398, 16)
        Me.lblSite.TabIndex = 18
        Me.lblSite.Text = "Site Name"
        '
        'ApplicationTitle
        '
        Me.ApplicationTitle.BackColor = System.Drawing.Color.Transparent
        Me.ApplicationTitle.Location = New System.Drawing.Point(165, 33)
        Me.ApplicationTitle.Name = "ApplicationTitle"
        Me.ApplicationTitle.Size = New System.Drawing.Size(244, 17)
        Me.ApplicationTitle.TabIndex = 15
        Me.ApplicationTitle.Text = "Application title"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = Global.VentsimUI.My.Resources.Resources.BlankBitmap(64, 64)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(417, 280)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'resellerLogo
        '
        Me.resellerLogo.BackColor = System.Drawing.Color.Transparent
        Me.resellerLogo.Location = New System.Drawing.Point(275, 89)
        Me.resellerLogo.Name = "resellerLogo"
        Me.resellerLogo.Size = New System.Drawing.Size(123, 46)
        Me.resellerLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.resellerLogo.TabIndex = 36
        Me.resellerLogo.TabStop = False
        '
        'SplashScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 280)
        Me.Controls.Add(Me.resellerLogo)
        Me.Controls.Add(Me.LblUpgrade)
        Me.Controls.Add(Me.LblLicExpiry)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.Copyright)
        Me.Controls.Add(Me.LblLicenseUse)
        Me.Controls.Add(Me.LblType)
        Me.Controls.Add(Me.LblLicenseTo)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.lblSite)
        Me.Controls.Add(Me.ApplicationTitle)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "SplashScreen"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resellerLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LblUpgrade As System.Windows.Forms.Label
    Friend WithEvents LblLicExpiry As System.Windows.Forms.Label
    Friend WithEvents Version As System.Windows.Forms.Label
    Friend WithEvents Copyright As System.Windows.Forms.Label
    Friend WithEvents LblLicenseUse As System.Windows.Forms.Label
    Friend WithEvents LblType As System.Windows.Forms.Label
    Friend WithEvents LblLicenseTo As System.Windows.Forms.Label
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents lblSite As System.Windows.Forms.Label
    Friend WithEvents ApplicationTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents resellerLogo As System.Windows.Forms.PictureBox

End Class
