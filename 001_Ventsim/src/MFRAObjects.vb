'''<summary>A class containing the relevant objects for MFRA modelling which is attached to each Airway. Does not include additional Compressors</summary>
Public Class MFRAObjects
    ''' <summary>The airway's unique ID, this isn't required by the MFRA dll, or maintained by Ventsim, but is used by the MFRA dialog</summary>
    Public AirwayUniqueID As Integer
    ''' <summary>The room name to check for </summary>
    Public RoomName As String
End Class
