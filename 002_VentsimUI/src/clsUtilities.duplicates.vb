''' <summary>
''' Separate enums for a fuse end state, an axis direction sign, an SQL action, a fan arrangement
''' and a pressure-curve kind.
''' </summary>
Public Enum TypeFuseEnd
    completed
    inlet
    outlet
End Enum

Public Enum axisDirection

    normal = -1
    reversed = 1

End Enum

Public Enum enumSQLActions
    UPDATE
    UPLOAD
    DOWNLOAD
    SCHEMA
    ALTER
    GETCOLUMNS
End Enum

Public Enum fanConfig
    parallel
    series
End Enum

Public Enum fanPressureCurve
    staticCurve
    totalCurve
End Enum
