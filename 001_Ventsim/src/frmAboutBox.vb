Imports ChasmLicensing

Public NotInheritable Class frmAboutBox

    Private Sub frmAboutBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LabelProductName.Text = "Ventsim Mine Ventilation Simulation for " & My.Application.Info.Version.Major & " (R" &
                                My.Application.Info.Version.Revision & ")"
        LabelVersion.Text = "Version " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." &
                            My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision
        ' Outside demo mode, VersionType keeps its designer text and colour.
        If LicenseRes.DemoMode = True Then
            VersionType.Text = "This is a demonstration version, Please Register"
            VersionType.ForeColor = Color.Red
        End If
        LabelCopyright.Text = My.Application.Info.Copyright

        ' For a license that is not a lease, Expires is left unchanged.
        If LicenseRes.Lease = True Then
            Expires.Text = "Lease Expires : " + LicenseRes.ExpiresOn
        End If
        LicenseType.Text = "License Type: " + LicenseRes.Type + ": No: " + LicenseRes.LicNumber.ToString
        SiteName.Text = "Licensed to " + LicenseRes.Name
        Company.Text = "Developed by Northwind Mining Software"


    End Sub

    Private Sub LinkVentsim_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkVentsim.LinkClicked
        OpenWebsite()
    End Sub

End Class
