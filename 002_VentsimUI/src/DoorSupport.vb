''' <summary>
''' The wet bulb temperatures, in and out, of a door's pressure element.
''' </summary>
Public Class DoorPressureElement
    Public WB_IN As Single
    Public WB_OUT As Single
End Class

''' <summary>
''' A named door entry of the model, with its pressure element.
''' </summary>
Public Class DoorEntry
    Public name As String
    Public pressureElement As New DoorPressureElement
End Class

''' <summary>
''' The model's named door entries.
''' </summary>
Public Class DoorEntryStore
    Public doors As New List(Of DoorEntry)

    ''' <summary>The entry of that name; current when there is none.</summary>
    Public Function getDoorUsingName(name As String, current As DoorEntry) As DoorEntry
        Dim found As DoorEntry = doors.FirstOrDefault(Function(d) d.name = name)
        Return If(found, current)
    End Function
End Class

Public Module DoorSupport
    Public g_soe As New DoorEntryStore
    ''' <summary>The door entry the door dialog shows.</summary>
    Public g_doorSheffer As DoorEntry
    ''' <summary>The name of the door entry the door dialog shows.</summary>
    Public g_Doorname As String
End Module

Partial Public Class HyperLinkStyleLabel
    Public Property LinkColor As Color
    Public Property ShefferPath As String
    Public Property SurveyName As String
End Class
