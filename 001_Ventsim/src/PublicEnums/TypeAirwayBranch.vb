Namespace PublicEnums
''' <summary>
''' Tunnel is 0, so a zero-initialized field reads as Tunnel.
''' </summary>
Public Enum TypeAirwayBranch
    Tunnel = 0      'includes developed, stope and auxiliary stopes
    Stope = 1  'set with a default size
    Duct = 2     'duct types
    Leakage = 3      'unslaved leakage types no longer used

End Enum
End Namespace
