' Contract for the airway edit display. DoDataInitialise takes one airway index, a selection array
' and an optional update flag, and the display reports back the indices it is editing. Other
' members cover applying, saving and closing, sensor and vent-log updates, and the connect
' controls.
Imports QualaTro
Imports VentsimConnect

Public Interface IVentSimEditPropertiesDisplay

    Sub Apply()
    Sub CLose()
    Sub Save()
    Sub UpdateEditFormVentLog(text As String)
    Sub DoDataInitialise(airwayIndex As Integer, selectionArray() As Integer, Optional update As Boolean = False)
    ''' <summary>
    ''' Members marked Obsolete are flagged wherever they are called; ReInitialiseEditForm's message
    ''' names DoDataInitialise as the call to use in its place.
    ''' </summary>
    <Obsolete("To be removed with old Edit Control")>
    Sub LoadComboMenus(retainPosition As Boolean)
    Sub SetTabIndex(index As Integer, editTabIndex As iconTypes)
    Sub DisableConnect()
    Sub EnableConnect()
    Function IsMouseInEditForm() As Boolean
    Sub UpdateEditFormSensorData()
    Function ReturnCurrentlyEditedAirwayIndices() As Integer()
    Sub UpdateTabVisibility()
    <Obsolete("To be removed with old Edit Control - call DoDataInitialise")>
    Sub ReInitialiseEditForm(Optional update As Boolean = False)
    <Obsolete("To be removed with old Edit Control")>
    Sub UpdateFireEvents()
    Function EditDevicesTreeControl() As EditDevicesTreeControl
    <Obsolete("To be removed with old Edit Control")>
    Sub StageLock()
    Sub UpdateAirway(index As Integer)
    Function EditorShowing() As Boolean
    Sub CloseEditor()
    Sub LaunchHeatCalculator()
End Interface
