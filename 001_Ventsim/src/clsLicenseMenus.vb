''' <summary>
''' Sets which menus, context menus and toolbar items of the main form are enabled or visible, based
''' on the startup license status and feature flags in clsStartup. Apply is the entry point and the
''' status-change handler. It first switches everything on, then applies the restrictions for the
''' license status. It then hides a fixed set of items and finally lets individual module flags
''' re-show or hide specific items. Because later steps overwrite earlier ones, the call order
''' inside Apply decides the final state.
''' </summary>
Public Class clsLicenseMenus

  Sub EnableAll()
    With frmMainForm
      .mnuEditCopy.Enabled = True
      .menuPaste.Enabled = True
      .mnuEditPasteSpecial.Enabled = True
      .mnuFileExportWizard.Visible = True
      .mnuFileImportWizard.Visible = True
      .mnuToolBar_Connect.Enabled = True
      .mnuInSituStressAdjust.Visible = True
      .mnuToolBar_AddFavourite.Enabled = True
      .mnuToolBar_AddFavourite.Visible = True
      .mnuToolBar_RemoveFavourite.Visible = True
      .mnuFileNewLongWall.Visible = True

      .mnuViewDesignPanel.Visible = True
      .mnuViewEnvironmentPanel.Visible = True
      .mnuViewSimulationPanel.Visible = True

      .acmnuImportSurveys.Visible = True
      .acmnuFileImport.Visible = True
      .trvDesigns.ContextMenuStrip = .acmnuDesignsTree
      .ilsToolbar.Images.Add(My.Resources.Connected_0)
      .ilsToolbar.Images.Add(My.Resources.Connected_1)
      .ilsToolbar.Images.Add(My.Resources.Connected_2)
      .mnuViewFan.Visible = True

      .mnuViewDuctSpacing.Visible = True
      .acmnuViewDuctSpacing.Visible = True
    End With
  End Sub

  ''' <summary>
  ''' Turns cloud view on and puts the ilsToolbar image at index connection on the connect button,
  ''' so connection must be a valid index into that image list. It also re-enables the items that
  ''' MenuDisableCopyPaste turns off.
  ''' </summary>
  Sub ChangeConnect(connection As Integer)

    With frmMainForm
      .mnuViewCloud.Enabled = True
      .mnuViewCloud.Checked = True
      .asToolbar.Image(.idxConnect) = .ilsToolbar.Images(connection)
      .acmnuAirIgnore.Enabled = True
      .acmnuLongwallHeadDropEdit.Enabled = True
      .acmnuInterpolateFan.Enabled = True
      .mnuToolBar_AddFavourite.Enabled = True
      .mnuToolBar_RemoveFavourite.Enabled = True
    End With

  End Sub

  ''' <summary>
  ''' Apply calls this after the license-status step, so these items end up hidden under every
  ''' status. This overrides EnableAll for items such as the import/export wizards, paste special
  ''' and the favourites buttons.
  ''' </summary>
  Sub HideAllMenus()

    With frmMainForm
      .mnuFileNewFromADBD.Visible = False
      .mnuFileNewLongWall.Visible = False
      .mnuFileImportWizard.Visible = False
      .mnuFileExportWizard.Visible = False
      .acmnuFileImport.Visible = False
      .mnuExportSTL.Visible = False
      .acmnuFileImportMAP3D.Visible = False
      .acmnuFileImportCAD.Visible = False

      .acmnuExportSTL.Visible = False

      .mnuView3DInSeam.Visible = False
      .mnuView3DErrors.Visible = False

      .mnuViewInSituStress.Visible = False
      .mnuLinkedProjects.Visible = False
      .acmnuLinkedProject.Visible = False
      .mnuEditFindFire.Visible = False

      .mnuEditPasteSpecial.Visible = False
      .mnuToolBar_AddFavourite.Visible = False
      .mnuToolBar_RemoveFavourite.Visible = False
      .acmnuSubApproveSlidesDelete.Visible = False
      .acmnuCreateVentRegPlan.Visible = False
    End With

  End Sub

  Sub MenuDisableCopyPaste()
    With frmMainForm
      .mnuEditCopy.Enabled = False
      .menuPaste.Enabled = False
      .mnuEditPasteSpecial.Enabled = False
      .mnuToolBar_AddFavourite.Enabled = False
      .mnuToolBar_RemoveFavourite.Enabled = False
      .acmnuAirIgnore.Enabled = False
      .acmnuLongwallHeadDropEdit.Enabled = False
      .acmnuInterpolateFan.Enabled = False
    End With
  End Sub

  Sub MenuEvaluationDisable()

    With frmMainForm
      .mnuToolBar_Connect.Enabled = False
      .mnuViewCloud.Enabled = False
      .mnuViewCloud.Checked = False
      ' Image 0 is the disconnected icon slot, the same one the sensor-data case keeps.
      .asToolbar.Image(.idxConnect) = .ilsToolbar.Images(0)
      .mnuInSituStressAdjust.Visible = False

      .mnuFileImportWizard.Visible = False
      .mnuFileExportWizard.Visible = False
      .acmnuFileImport.Visible = False
      .mnuFileImportWizard.Visible = False

      .mnuExportSTL.Visible = False
      .acmnuFileImportMAP3D.Visible = False
      .acmnuFileImportCAD.Visible = False


      .acmnuExportSTL.Visible = False

      .mnuView3DInSeam.Visible = False
      .mnuView3DErrors.Visible = False

      .mnuViewInSituStress.Visible = False
      .mnuLinkedProjects.Visible = False
      .acmnuLinkedProject.Visible = False
      .mnuEditFindFire.Visible = False

      .mnuEditPasteSpecial.Visible = False
      .mnuToolBar_AddFavourite.Visible = False
      .mnuToolBar_RemoveFavourite.Visible = False
      .acmnuSubApproveSlidesDelete.Visible = False

      .acmnuLongwallHeadDropEdit.Visible = False
      .acmnuInterpolateFan.Visible = False
      .mnuGlobalEditor.Visible = False

    End With

    ' Panels are closed only when the startup flags say not to show them, and they are never
    ' reopened here.
    If clsStartup.ShowDesignPanel = False Then
      frmMainForm.CloseDesignPanel()
    End If

    If clsStartup.ShowEnvironmentPanel = False Then
      frmMainForm.CloseEnvironmentPanel()
    End If

  End Sub

  ''' <summary>
  ''' Has the EventHandler signature so it can be attached to a status-change event. It rebuilds the
  ''' whole menu state rather than applying only the change.
  ''' </summary>
  Public Sub StatusChangeEvent(sender As Object, e As EventArgs)
    Apply()
  End Sub

  Public Sub Apply()
    ' Resetting everything first makes each call start from a full set, so an earlier, stricter
    ' status does not leave items hidden after an upgrade.
    EnableAll()

    Select Case clsStartup.sLicenseStatus
      Case LicenseStatuss.EvaluationExpired, LicenseStatuss.Evaluation
        clsLicenceMenus.MenuEvaluationDisable()
      Case LicenseStatuss.EvaluationNOVENTGRID
        clsLicenceMenus.MenuDisableCopyPaste()
      Case LicenseStatuss.EvaluationNOVENTVIEWFAN
        frmMainForm.mnuViewFan.Visible = False
      Case LicenseStatuss.EvaluationNOSensorData
        ' Clearing and re-adding leaves only Connected_0, at index 0, in the toolbar image list.
        frmMainForm.ilsToolbar.Images.Clear()
        frmMainForm.ilsToolbar.Images.Add(My.Resources.Connected_0)
    End Select

    HideAllMenus()

    SetupControlRoomOptions()
    MenuVentFireDisable()


    EnableCloudMine()
    MenuAdvancedDisable()


    ' Splits the compressed toolbar at half its width; e.g. a width of 300 gives 150.
    frmMainForm.acmCompressToolBar.SplitterDistance = frmMainForm.acmCompressToolBar.Width * 0.5

  End Sub

  ''' <summary>
  ''' Shows or hides the fan, regulator, booster, heater and air door insert menus together. Hiding
  ''' also hides the fan view menu and closes the fan panel, but showing them does not restore
  ''' either.
  ''' </summary>
  Public Sub MenuEnableHVAC(visible As Boolean)
    With frmMainForm
      .mnuPrimaryFans.Visible = visible
      .mnuSecondaryFans.Visible = visible
      .mnuHeaterSplitters.Visible = visible
      .mnuBooster.Visible = visible
      .mnuOniDirectionalRegulator.Visible = visible
      .mnuTwoDirectionalRegulator.Visible = visible
      .mnuAirDoor.Visible = visible

      If Not visible Then
        .mnuViewFan.Visible = visible
        .CloseFanPanel()
      End If
    End With
  End Sub


  ''' <summary>
  ''' Visibility of the longwall start editor and the carts-and-chains items follows the startup
  ''' flags directly, in both directions.
  ''' </summary>
  Sub SetupControlRoomOptions()


    frmMainForm.mnuLongwallStartEditor.Visible = clsStartup.bLongWallStartEditor

    frmMainForm.CartsAndChains.Visible = clsStartup.bCartsAndChains
    frmMainForm.MnuEditCAC.Visible = clsStartup.bCartsAndChains

  End Sub


  ''' <summary>
  ''' Hides any accident menu item whose Tag holds an object named Constants.FireEvent and shows the
  ''' others. Items with no Tag keep their current visibility.
  ''' </summary>
  Sub MenuVentFireDisable()
    Dim i As Integer
    Dim vbobj As New VentsimBaseObject

    For i = 0 To frmMainForm.mnuAccident.Count - 1
      vbobj = frmMainForm.mnuAccident(i).Tag

      If vbobj Is Nothing = False Then
        frmMainForm.mnuAccident(i).Visible = Not vbobj.sName = Constants.FireEvent
      End If
    Next


    For i = 0 To frmMainForm.acmnuInsertAccident.Count - 1
      vbobj = frmMainForm.acmnuInsertAccident(i).Tag

      If vbobj Is Nothing = False Then
        frmMainForm.acmnuInsertAccident(i).Visible = Not vbobj.sName = Constants.FireEvent
      End If
    Next
  End Sub

  ''' <summary>
  ''' Only switches cloud view on. When bCloudOnly is False nothing is reset, so the state left by
  ''' earlier steps stands.
  ''' </summary>
  Sub EnableCloudMine()

    If clsStartup.bCloudOnly Then
      frmMainForm.mnuViewCloud.Enabled = True

      frmMainForm.mnuViewCloud.Checked = True

      clsInterface.bView3DCloud = True
    End If

  End Sub

  ''' <summary>
  ''' Runs last in Apply, so these module flags win over earlier steps; e.g. under Evaluation,
  ''' MenuEvaluationDisable hides the longwall head drop editor, but bLongwall True shows it again.
  ''' </summary>
  Sub MenuAdvancedDisable()

    frmMainForm.acmnuLongwallHeadDropEdit.Visible = clsStartup.bLongwall
    frmMainForm.mnuEditFindFire.Visible = clsStartup.bVentilationFireModule

  End Sub

End Class
