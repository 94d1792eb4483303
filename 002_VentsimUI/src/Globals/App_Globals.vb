''' <summary>
''' Holds the application-wide settings store.
''' </summary>
Public Class App_Globals

    Private Shared ReadOnly appGlobalValue As New AppGlobalSettings

    ''' <summary>
    ''' The settings store of the application.
    ''' </summary>
    Public Shared ReadOnly Property AppGlobal As AppGlobalSettings
        Get
            Return appGlobalValue
        End Get
    End Property

End Class

''' <summary>
''' Application settings by name, kept for the session and saved in the user's settings store
''' (Interaction.SaveSetting) as text.
''' </summary>
Public Class AppGlobalSettings

    Private Const AppName As String = "VentsimUI"
    Private Const Section As String = "Settings"

    Private ReadOnly values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>
    ''' The value saved under key, or defaultValue when none was saved. A saved text is read back
    ''' as the type of defaultValue; text that does not convert gives defaultValue.
    ''' </summary>
    Public Function GetSetting(key As String, defaultValue As Object) As Object
        SyncLock values
            Dim value As Object = Nothing
            If values.TryGetValue(key, value) Then Return value
        End SyncLock
        Dim saved As String = Nothing
        Try
            saved = Interaction.GetSetting(AppName, Section, key, Nothing)
        Catch ex As Exception
            saved = Nothing
        End Try
        If String.IsNullOrEmpty(saved) Then Return defaultValue
        If defaultValue Is Nothing Then Return saved
        Try
            Return Convert.ChangeType(saved, defaultValue.GetType(), Globalization.CultureInfo.InvariantCulture)
        Catch ex As Exception
            Return defaultValue
        End Try
    End Function

    ''' <summary>
    ''' Keeps value under key and saves it as text.
    ''' </summary>
    Public Sub SaveSetting(key As String, value As Object)
        SyncLock values
            values(key) = value
        End SyncLock
        Try
            Interaction.SaveSetting(AppName, Section, key, Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
        Catch ex As Exception
            ' The value is still kept for the session when the settings store cannot be written.
        End Try
    End Sub

End Class
