''' <summary>
''' The live simulation the main window holds for the live view: the running mine, the locks
''' around its display, and the sound player.
''' </summary>
Partial Public Class frmMainForm

    ''' <summary>The mine the live view runs.</summary>
    Public Property CurMine As New LiveMine Implements IMainForm.CurMine

    ''' <summary>Plays the live view's alarm sound.</summary>
    Public ReadOnly Property myPlayer1 As New System.Media.SoundPlayer Implements IMainForm.myPlayer1

    Private ReadOnly _displayLocks As New NumberedLocks

    ''' <summary>
    ''' Takes display lock id for the caller numbered holder, waiting while another thread holds it.
    ''' </summary>
    Public Sub Lock(ByVal id As Integer, ByVal holder As Integer) Implements IMainForm.Lock
        _displayLocks.Lock(id)
    End Sub

    Public Sub Unlock(ByVal id As Integer) Implements IMainForm.Unlock
        _displayLocks.Unlock(id)
    End Sub

End Class
