<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAboutBox
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAboutBox))
        Me.Textboxdescription = New System.Windows.Forms.Label()
        Me.VersionType = New System.Windows.Forms.Label()
        Me.LabelProductName = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.LabelCopyright = New System.Windows.Forms.Label()
        Me.Company = New System.Windows.Forms.Label()
        Me.SiteName = New System.Windows.Forms.Label()
        Me.LicenseType = New System.Windows.Forms.Label()
        Me.Copyright = New System.Windows.Forms.Label()
        Me.Expires = New System.Windows.Forms.Label()
        Me.LinkVentsim = New System.Windows.Forms.LinkLabel()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Textboxdescription
        '
        Me.Textboxdescription.BackColor = System.Drawing.Color.Transparent
        Me.Textboxdescription.Location = New System.Drawing.Point(6, 269)
        Me.Textboxdescription.Name = "Textboxdescription"
        Me.Textboxdescription.Size = New System.Drawing.Size(513, 21)
        Me.Textboxdescription.TabIndex = 0
        Me.Textboxdescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VersionType
        '
        Me.VersionType.BackColor = System.Drawing.Color.Transparent
        Me.VersionType.Location = New System.Drawing.Point(6, 247)
        Me.VersionType.Name = "VersionType"
        Me.VersionType.Size = New System.Drawing.Size(513, 21)
        Me.VersionType.TabIndex = 18
        Me.VersionType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelProductName
        '
        Me.LabelProductName.BackColor = System.Drawing.Color.Transparent
        Me.LabelProductName.Location = New System.Drawing.Point(6, 77)
        Me.LabelProductName.Name = "LabelProductName"
        Me.LabelProductName.Size = New System.Drawing.Size(513, 21)
        Me.LabelProductName.TabIndex = 19
        Me.LabelProductName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelVersion
        '
        Me.LabelVersion.BackColor = System.Drawing.Color.Transparent
        Me.LabelVersion.ForeColor = System.Drawing.Color.Blue
        Me.LabelVersion.Location = New System.Drawing.Point(6, 200)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(513, 21)
        Me.LabelVersion.TabIndex = 20
        Me.LabelVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCopyright
        '
        Me.LabelCopyright.BackColor = System.Drawing.Color.Transparent
        Me.LabelCopyright.Location = New System.Drawing.Point(128, 305)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(513, 21)
        Me.LabelCopyright.TabIndex = 21
        Me.LabelCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Company
        '
        Me.Company.BackColor = System.Drawing.Color.Transparent
        Me.Company.Location = New System.Drawing.Point(6, 100)
        Me.Company.Name = "Company"
        Me.Company.Size = New System.Drawing.Size(513, 21)
        Me.Company.TabIndex = 22
        Me.Company.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SiteName
        '
        Me.SiteName.BackColor = System.Drawing.Color.Transparent
        Me.SiteName.Location = New System.Drawing.Point(6, 123)
        Me.SiteName.Name = "SiteName"
        Me.SiteName.Size = New System.Drawing.Size(513, 21)
        Me.SiteName.TabIndex = 26
        Me.SiteName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LicenseType
        '
        Me.LicenseType.BackColor = System.Drawing.Color.Transparent
        Me.LicenseType.Location = New System.Drawing.Point(6, 145)
        Me.LicenseType.Name = "LicenseType"
        Me.LicenseType.Size = New System.Drawing.Size(513, 21)
        Me.LicenseType.TabIndex = 27
        Me.LicenseType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Copyright
        '
        Me.Copyright.BackColor = System.Drawing.Color.Transparent
        Me.Copyright.Location = New System.Drawing.Point(6, 171)
        Me.Copyright.Name = "Copyright"
        Me.Copyright.Size = New System.Drawing.Size(513, 21)
        Me.Copyright.TabIndex = 28
        Me.Copyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Expires
        '
        Me.Expires.BackColor = System.Drawing.Color.Transparent
        Me.Expires.Location = New System.Drawing.Point(6, 222)
        Me.Expires.Name = "Expires"
        Me.Expires.Size = New System.Drawing.Size(513, 21)
        Me.Expires.TabIndex = 25
        Me.Expires.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkVentsim
        '
        Me.LinkVentsim.BackColor = System.Drawing.Color.Transparent
        Me.LinkVentsim.Location = New System.Drawing.Point(140, 326)
        Me.LinkVentsim.Name = "LinkVentsim"
        Me.LinkVentsim.Size = New System.Drawing.Size(451, 21)
        Me.LinkVentsim.TabIndex = 29
        Me.LinkVentsim.TabStop = True
        Me.LinkVentsim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.LogoPictureBox.Location = New System.Drawing.Point(156, 0)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(411, 246)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPictureBox.TabIndex = 30
        Me.LogoPictureBox.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 346)
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'frmAboutBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(532, 346)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.Textboxdescription)
        Me.Controls.Add(Me.VersionType)
        Me.Controls.Add(Me.LabelProductName)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.LabelCopyright)
        Me.Controls.Add(Me.Company)
        Me.Controls.Add(Me.SiteName)
        Me.Controls.Add(Me.LicenseType)
        Me.Controls.Add(Me.Copyright)
        Me.Controls.Add(Me.Expires)
        Me.Controls.Add(Me.LinkVentsim)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAboutBox"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AboutBox1"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Textboxdescription As System.Windows.Forms.Label
    Friend WithEvents VersionType As System.Windows.Forms.Label
    Friend WithEvents LabelProductName As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LabelCopyright As System.Windows.Forms.Label
    Friend WithEvents Company As System.Windows.Forms.Label
    Friend WithEvents SiteName As System.Windows.Forms.Label
    Friend WithEvents LicenseType As System.Windows.Forms.Label
    Friend WithEvents Copyright As System.Windows.Forms.Label
    Friend WithEvents Expires As System.Windows.Forms.Label
    Friend WithEvents LinkVentsim As System.Windows.Forms.LinkLabel
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
