Imports Xunit
Imports VentsimUI

Namespace Dialogs
    ''' <summary>J28: the small dialogs.</summary>
    Public Class SmallDialogTests

        ' The captions and message are copied on Load; an empty far-left caption hides that button,
        ' and each button records which one closed the box.
        <Fact>
        Public Sub CustomMessageBoxShowsCaptionsAndRecordsTheButton()
            Using d As New dlgCustomMsgBox With {.Message = "Save changes?", .FormName = "Model", .buttonLeftName = "Yes", .buttonMidName = "No"}
                d.Show()
                Assert.Equal({"Yes", "No", "Save changes?", "Model"}, {d.btnLeft.Text, d.btnMid.Text, d.msgText.Text, d.Text})
                Assert.False(d.btnFarLeft.Visible)
                d.btnMid.PerformClick()
                Assert.Equal(dlgCustomMsgBox.Responses.MidButton, d.ResultCustom)
                Assert.Equal(DialogResult.OK, d.DialogResult)
            End Using
        End Sub

        ' Sizes up to 1,000,000 bytes show in KB, larger ones in MB; no total size means failure.
        <Theory>
        <InlineData(750000L, 375000L, 50.0, "Downloading 375 KB of 750 KB", "50%")>
        <InlineData(2500000L, 500000L, 20.0, "Downloading 0.5 MB of 2.5 MB", "20%")>
        <InlineData(Nothing, 1000L, Nothing, "Download Failed", "")>
        Public Sub DownloadProgressShowsSizesInKilobytesOrMegabytes(total As Long?, done As Long, percent As Double?, message As String, label As String)
            Using d As New dlgDownloadProgress()
                d.LblProgress.Text = ""
                d.updateDownloadHttpClient(total, done, percent)
                Assert.Equal(message, d.txtMessage.Text)
                Assert.Equal(label, d.LblProgress.Text)
            End Using
        End Sub
    End Class
End Namespace
