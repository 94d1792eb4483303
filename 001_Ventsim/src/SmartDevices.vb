''' <summary>
''' The model's smart devices that SelectDevice lists, held by the program's object
''' manager, and the device browser options that SelectDevice sets.
''' </summary>
Public Class Item
    Public Name As String = ""
    Public Index As Integer
End Class

Public Class SmartDevice
    Inherits Item

    Public comment As String = ""

    ''' <summary>True once the device is placed in the model.</summary>
    Public used As Boolean

    ''' <summary>The name shown in lists: the name, then the comment when there is one.</summary>
    Public Function GetFormattedName() As String
        If String.IsNullOrWhiteSpace(comment) Then Return Name.Trim()
        Return Name.Trim() & " - " & comment.Trim()
    End Function
End Class

''' <summary>The model's objects, one list a kind ("smartdevice", ...).</summary>
Public Class ObjectManager

    Private ReadOnly lists As New Dictionary(Of String, List(Of Item))(StringComparer.OrdinalIgnoreCase)

    Public Function ObjectList(ByVal kind As String) As List(Of Item)
        If Not lists.ContainsKey(kind) Then lists(kind) = New List(Of Item)
        Return lists(kind)
    End Function

End Class

Public Class DeviceBrowserOptions
    ''' <summary>List the devices already placed in the model too.</summary>
    Public ShowAllDevices As Boolean
    Public autoConnect As Boolean
    Public Liveview As Boolean
End Class

Public Class OptionsManager
    Public ReadOnly mDeviceBrowser As New DeviceBrowserOptions
End Class

Public Class MainInstance
    Public ReadOnly mObjectManager As New ObjectManager
    Public ReadOnly mOptionsManager As New OptionsManager
End Class

Public Module SmartDevices
    Public mIsMain As New MainInstance
End Module
