' Airway property page on a DevExpress vertical grid that loads AirwayProperties by reference,
' saves and refreshes them, and remembers which rows are expanded.
Imports DevExpress.XtraVerticalGrid
Imports VentsimObjects

Public Interface IVPropertyPage
    Function GetPropertiesDefinition() As PropertyGridAirwayPropertyCollection
    Sub LoadProperties(ByRef properties As AirwayProperties)
    Sub SetHiddenRows()
    Property AirwayProperties() As AirwayProperties
    Property PropertyGridControl() As PropertyGridControl
    Sub SaveProperties()
    Property ExpandedRows() As Dictionary(Of String, Boolean)
    Sub RefreshProperties()
End Interface
