Option Explicit On
Imports ceometric.VectorGeometry
Imports QualaTro
Imports QualaTro.Extensions.StringExtensions
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports Newtonsoft.Json
Imports NLog
Imports VentDuct
Imports VentDuct.DuctTypes
Imports VentsimGraph
Imports VentsimObjects
Imports VentsimSimulation

Partial Public Class EditControl
    Inherits System.Windows.Forms.UserControl

    Public Enum cc
        ''' <summary>
        ''' Zero is the enum default, so any unassigned variable of this type reads as notSet.
        ''' </summary>
        notSet = 0
        multi = 1
        isSet = 2
    End Enum

    Public Sub Apply() Implements IVentSimEditPropertiesDisplay.Apply
    End Sub

    Public Sub CLose() Implements IVentSimEditPropertiesDisplay.CLose
    End Sub

    Public Sub Save() Implements IVentSimEditPropertiesDisplay.Save
    End Sub

    Public Sub UpdateEditFormVentLog(text As String) Implements IVentSimEditPropertiesDisplay.UpdateEditFormVentLog
    End Sub

    ''' <summary>Takes the airway and the selection the editor works on.</summary>
    Public Sub DoDataInitialise(airwayIndex As Integer, selectionArray() As Integer, Optional update As Boolean = False) Implements IVentSimEditPropertiesDisplay.DoDataInitialise
        ' Both fields are replaced on every call: editSelection takes the single airway index and
        ' editSelectionArray the whole selection, whatever was stored before.
        editSelection = airwayIndex
        ' The caller's array is kept as the same object, not copied, so later changes to its
        ' elements by the caller also change what ReturnCurrentlyEditedAirwayIndices gives back.
        editSelectionArray = selectionArray
    End Sub

    Public Sub LoadComboMenus(retainPosition As Boolean) Implements IVentSimEditPropertiesDisplay.LoadComboMenus
    End Sub

    Public Sub SetTabIndex(index As Integer, editTabIndex As iconTypes) Implements IVentSimEditPropertiesDisplay.SetTabIndex
    End Sub

    Public Sub DisableConnect() Implements IVentSimEditPropertiesDisplay.DisableConnect
    End Sub

    Public Sub EnableConnect() Implements IVentSimEditPropertiesDisplay.EnableConnect
    End Sub

    Public Function IsMouseInEditForm() As Boolean Implements IVentSimEditPropertiesDisplay.IsMouseInEditForm
        ' Always gives False, so any caller that tests it treats the mouse as outside the editor.
        Return False
    End Function

    Public Sub UpdateEditFormSensorData() Implements IVentSimEditPropertiesDisplay.UpdateEditFormSensorData
    End Sub

    Public Function ReturnCurrentlyEditedAirwayIndices() As Integer() Implements IVentSimEditPropertiesDisplay.ReturnCurrentlyEditedAirwayIndices
        ' Gives back the very array stored by the last DoDataInitialise call, so a caller that
        ' changes its elements changes the editor's selection too.
        Return editSelectionArray
    End Function

    Public Sub UpdateTabVisibility() Implements IVentSimEditPropertiesDisplay.UpdateTabVisibility
    End Sub

    Public Sub ReInitialiseEditForm(Optional update As Boolean = False) Implements IVentSimEditPropertiesDisplay.ReInitialiseEditForm
    End Sub

    Public Sub UpdateFireEvents() Implements IVentSimEditPropertiesDisplay.UpdateFireEvents
    End Sub

    Public Function EditDevicesTreeControl() As VentsimConnect.EditDevicesTreeControl Implements IVentSimEditPropertiesDisplay.EditDevicesTreeControl
        ' Always gives Nothing, so a caller must check the result before using it.
        Return Nothing
    End Function

    Public Sub StageLock() Implements IVentSimEditPropertiesDisplay.StageLock
    End Sub

    Public Sub UpdateAirway(index As Integer) Implements IVentSimEditPropertiesDisplay.UpdateAirway
    End Sub

    Public Function EditorShowing() As Boolean Implements IVentSimEditPropertiesDisplay.EditorShowing
        ' The answer follows the control's own Visible property; the editor keeps no
        ' shown-or-hidden flag of its own.
        Return Visible
    End Function

    Public Sub CloseEditor() Implements IVentSimEditPropertiesDisplay.CloseEditor
    End Sub

    Public Sub LaunchHeatCalculator() Implements IVentSimEditPropertiesDisplay.LaunchHeatCalculator
    End Sub

End Class
