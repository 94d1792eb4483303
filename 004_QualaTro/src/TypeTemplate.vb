' Holds one Boolean flag per category, such as presets, layers, fans or sensors, plus a free-text
' note and a saved-time string, all as plain public fields.
Imports System.Xml.Serialization

Public Class TypeTemplate
    Public Presets As Boolean
    Public Layers As Boolean
    Public Levels As Boolean
    Public Settings As Boolean
    Public Fan As Boolean
    Public Colour As Boolean
    Public Financials As Boolean
    Public Sensors As Boolean
    Public Units As Boolean
    Public favourites As Boolean
    Public multfluxsettings As Boolean
    Public Note As String
    Public TimeSaved As String
    Public Refuge As Boolean
    Public Stages As Boolean
    Public Coordinates As Boolean
    Public IconPictures As Boolean
    ''' <summary>
    ''' Returns 0 whatever the flags hold, so the value never reflects which categories are set.
    ''' </summary>
    Public Function GetCode() As Long
        Return 0
    End Function
    Public Sub SetCode(code As Long)

    End Sub

End Class
