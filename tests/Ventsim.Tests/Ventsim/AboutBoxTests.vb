Imports Xunit

Namespace Ventsim

    ''' <summary>
    ''' xUnit runs the classes of one named collection one after another, so this class never shows
    ''' its form while another "MainWindow" class is running.
    ''' </summary>
    <Collection("MainWindow")>
    Public Class AboutBoxTests

        <Fact>
        Public Sub AboutBoxShowsTheRefusedDemonstrationLicence()
            ' Using disposes the form at End Using, also when an assertion throws, so no window is
            ' left open after the test.
            Using about As New frmAboutBox()
                about.Show()
                Assert.Equal("This is a demonstration version, Please Register", about.VersionType.Text)
                Assert.Equal("License Type: Unlicensed: No: 0", about.LicenseType.Text)
            End Using
        End Sub

        ' The version reads as its four dotted parts.
        <Fact>
        Public Sub AboutBoxShowsTheDottedVersion()
            Using about As New frmAboutBox()
                about.Show()
                Assert.Equal("Version " & GetType(frmAboutBox).Assembly.GetName().Version.ToString(), about.LabelVersion.Text)
            End Using
        End Sub

    End Class

End Namespace
