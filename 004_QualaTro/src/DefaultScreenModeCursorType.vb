''' <summary>
''' Three cursor modes valued 0 to 2; zoom is 0 and the default.
''' </summary>
Public Enum DefaultScreenModeCursorType
    zoom
    edit
    selectConduits
End Enum
