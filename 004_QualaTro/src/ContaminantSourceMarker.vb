''' <summary>
''' Three marker values: None is 0, Fresh is 1 and Smoke is 2.
''' </summary>
Public Enum ContaminantSourceMarker
    None
    Fresh
    Smoke
End Enum
