''' <summary>
''' Four airway functions valued 0 to 3, Tunnel first and Leakage last.
''' </summary>
Public Enum AirwayFunction
    Tunnel
    Stope
    Duct
    Leakage
End Enum
