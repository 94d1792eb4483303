Imports System.IO
Public Class ViewEULA

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ViewEULA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' license.txt must sit beside the executable, or ReadAllText throws while the form loads.
        Dim pathandfile As String = Path.Combine(My.Application.Info.DirectoryPath, "license.txt")
        'read first into a string
        Dim licensedata As String = File.ReadAllText(pathandfile)
        ' Every question mark becomes a comma, including any real ones.
        licensedata = licensedata.Replace("?", ",")
        'remove all of those annoying ?'s but add back a comma
        'add to the control
        RichTextBox1.Text = licensedata
    End Sub
End Class
