Imports System.IO
Imports Xunit

Namespace Ventsim

    <Collection("MainWindow")>
    Public Class StartTests

        ''' <summary>
        ''' The licence service on this machine refuses, HandleNoLicencedModules sets the refused
        ''' menus, and the load goes on to the settings: a True/False setting is applied, other
        ''' text is logged and ends the load there.
        ''' </summary>
        <Theory>
        <InlineData("True", True)>
        <InlineData("yes please", False)>
        Public Sub LoadCarriesOnAfterTheLicenceIsRefused(sideBySide As String, fourPanelChecked As Boolean)
            Global.VentsimUI.App_Globals.AppGlobal.SaveSetting("sideBySide", sideBySide)
            Global.VentsimUI.App_Globals.AppGlobal.SaveSetting("FourPanel", "True")
            Dim logLength As Long = If(File.Exists(ErrorLogFile()), New FileInfo(ErrorLogFile()).Length, 0)
            Try
                Using form As frmMainForm = Global.Ventsim.My.MyProject.Forms.frmMainForm
                    form.Show()
                    Assert.Empty(licencedModulesList)
                    Assert.Equal(LicenseStatuss.EvaluationExpired, clsStartup.sLicenseStatus)
                    Assert.False(form.mnuToolBar_Connect.Enabled)
                    Assert.Equal(fourPanelChecked, form.fourPanelTileMenuItem.Checked)
                    Dim logged As String = If(File.Exists(ErrorLogFile()), File.ReadAllText(ErrorLogFile()).Substring(CInt(logLength)), "")
                    Assert.Equal(Not fourPanelChecked, logged.Contains("InvalidCastException"))
                End Using
            Finally
                Global.VentsimUI.App_Globals.AppGlobal.SaveSetting("sideBySide", "0")
                Global.VentsimUI.App_Globals.AppGlobal.SaveSetting("FourPanel", "0")
            End Try
        End Sub

    End Class

End Namespace
