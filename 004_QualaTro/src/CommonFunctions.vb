Imports System.Text

''' <summary>
''' Shared helpers of the settings and save-file code: safe strings, the encoding of stored
''' passwords, the favourites line flags and the item separators.
''' </summary>
Public Module CommonFunctions

    ''' <summary>
    ''' The date that stands for "no end": the last day the calendar holds.
    ''' </summary>
    Public ReadOnly terminalDate As Date = Date.MaxValue.Date

    ''' <summary>
    ''' Flag values of a favourite's line (FavouriteType.ToFileString): text shown, colour shown,
    ''' shown specifically.
    ''' </summary>
    Public Const favoriteDataType As Integer = 1
    Public Const favoriteColorType As Integer = 2
    Public Const favoriteAssociationType As Integer = 4

    ''' <summary>
    ''' Separator between the groups of a saved line; arrayItemSeparator (modCHRmain) parts the
    ''' items within a group.
    ''' </summary>
    Public Const adminItemSeparator As String = "~"

    ''' <summary>
    ''' The name a new favourite gets.
    ''' </summary>
    Public ReadOnly Property memDefaultFavourite As String
        Get
            Return My.Resources.NewFavourite
        End Get
    End Property

    ''' <summary>
    ''' A string that is never Nothing: Nothing gives "", any other string comes back as it is.
    ''' </summary>
    Public Function dumbString(value As String) As String
        If value Is Nothing Then Return ""
        Return value
    End Function

    ''' <summary>
    ''' Writes a string for a settings file so that it does not stand there as plain text (Base64 of
    ''' its UTF-8 bytes); DecodeString reads it back.
    ''' </summary>
    Public Function EncodeString(value As String) As String
        Return Convert.ToBase64String(Encoding.UTF8.GetBytes(dumbString(value)))
    End Function

    Public Function DecodeString(value As String) As String
        Return Encoding.UTF8.GetString(Convert.FromBase64String(dumbString(value)))
    End Function

End Module

''' <summary>
''' Stage membership kept as a bit mask, bit n-1 for stage n.
''' </summary>
Public Module Utilities

    Public Function IsInStage(stageBits As Long, stageNumber As Integer) As Boolean
        Return stageNumber >= 1 AndAlso ((stageBits >> (stageNumber - 1)) And 1L) = 1L
    End Function

    ''' <summary>
    ''' The mask with bit bitNumber set (include True) or cleared.
    ''' </summary>
    Public Function SetBit(bits As Long, include As Boolean, bitNumber As Integer) As Long
        If include Then Return bits Or (1L << bitNumber)
        Return bits And Not (1L << bitNumber)
    End Function

    ''' <summary>
    ''' Copies into target every field its class shares with source (source may be a subclass);
    ''' length is the caller's size of the object and is not needed here.
    ''' </summary>
    Public Sub MemCpy(source As Object, target As Object, length As Integer)
        Dim t As Type = target.GetType
        Do While t IsNot Nothing
            For Each f In t.GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly)
                f.SetValue(target, f.GetValue(source))
            Next
            t = t.BaseType
        Loop
    End Sub

End Module

''' <summary>
''' Stage states as GetAllStages reports them.
''' </summary>
Public Module [Global]
    Public Const STAGE_INCOMPLETE As Integer = 0
    Public Const STAGE_COMPLETE As Integer = 1
End Module
