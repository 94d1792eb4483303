Imports VentsimObjects

''' <summary>
''' Assignment copies the nested structures by value, but profiles.coords is still a shared array.
''' </summary>
Public Structure TypeAirwayParameters
    Dim wall As airAttribute       'Name, resistance, icon
    Dim res As airAttribute        'Minimum area and distance, resistance and icon
    Dim shock As airAttribute      'Minimum area, icon and both resistance
    Dim rock As TypeRockProperties
    Dim tunnel As TypeTunnels
    Dim profiles As TypeProfiles
End Structure
