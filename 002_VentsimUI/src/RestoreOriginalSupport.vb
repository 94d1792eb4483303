''' <summary>
''' The base of the restore dialogs (dlgRestoreOriginalAndClose): a heading picture, and a bottom
''' panel with the OK and Cancel buttons that the derived dialog handles.
''' </summary>
Public Class dlgRestoreOriginalModel
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents cmdOK As Button
    Friend WithEvents cmdCancel As Button

    Public Sub New()
        Me.PictureBox1 = New PictureBox()
        Me.Panel1 = New Panel()
        Me.cmdOK = New Button()
        Me.cmdCancel = New Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        Me.PictureBox1.Dock = DockStyle.Left
        Me.PictureBox1.Name = "PictureBox1"
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Text = "OK"
        Me.cmdOK.Dock = DockStyle.Right
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.DialogResult = DialogResult.Cancel
        Me.cmdCancel.Dock = DockStyle.Right
        Me.Panel1.Dock = DockStyle.Bottom
        Me.Panel1.Height = 40
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Controls.Add(Me.cmdOK)
        Me.Panel1.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdCancel
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
