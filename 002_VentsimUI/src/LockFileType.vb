' Holds lock state for a file (the lock file name, the current file name and an open FileStream)
' with one NLog logger shared by all instances; the boolean checks return True for any input.
Imports NLog
Imports System.IO

Public Structure LockFileType

    Private lockFileName As String
    Private currentFileName As String
    Private lockStream As FileStream
    Private Shared logger As Logger = LogManager.GetCurrentClassLogger()

    Public Sub dispose()
    End Sub

    Public Function lock(ByVal fileName As String) As Boolean
        Return True
    End Function

    Public Sub unlock()
    End Sub

    Public Function isCurrentLoadedFile(ByVal fileName As String) As Boolean
        Return True
    End Function

    Public Function isReadOnlyLocked(ByVal fileName As String) As Boolean
        Return True
    End Function

    Public Sub setCurrent(ByVal filename As String, ByVal permanentLock As Boolean)
    End Sub

    ''' <summary>
    ''' Returns Nothing, the default of locks, for any fileName.
    ''' </summary>
    Public Function IsFileLocked(ByVal fileName As String) As locks
        Return Nothing
    End Function

End Structure
