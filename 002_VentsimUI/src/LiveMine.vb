Imports System.Runtime.CompilerServices
Imports System.Threading

''' <summary>
''' The mine that the live view runs (the main window's CurMine): whether it runs, its manager's clock,
''' and a step that advances it and tells the views.
''' </summary>
Public Class LiveMine

    ''' <summary>Raised after every step, from the thread that stepped.</summary>
    Public Event SimUpdate()

    ''' <summary>True while the live simulation runs.</summary>
    Public Property Running As Boolean

    Public ReadOnly manager As New LiveMineManager

    ''' <summary>
    ''' Advances the mine's clock by the given number of steps of the manager's step length, then
    ''' raises SimUpdate.
    ''' </summary>
    Public Sub SimStep(ByVal steps As Integer)
        manager.CurrentTime += steps * manager.StepSeconds
        RaiseEvent SimUpdate()
    End Sub

End Class

''' <summary>
''' The live mine's clock, in whole seconds, and the numbered locks its threads take around it.
''' </summary>
Public Class LiveMineManager
    Inherits NumberedLocks

    ''' <summary>The simulated time, in seconds from the start.</summary>
    Public CurrentTime As Integer

    ''' <summary>The length of one step, in seconds.</summary>
    Public StepSeconds As Integer = 1

End Class

''' <summary>
''' Locks by number: Lock(n) waits until no other thread holds lock n; the thread that took it
''' gives it back with Unlock(n).
''' </summary>
Public Class NumberedLocks

    Private ReadOnly _locks As New Dictionary(Of Integer, Object)

    Private Function LockObject(ByVal id As Integer) As Object
        SyncLock _locks
            If Not _locks.ContainsKey(id) Then _locks.Add(id, New Object)
            Return _locks(id)
        End SyncLock
    End Function

    Public Sub Lock(ByVal id As Integer)
        Monitor.Enter(LockObject(id))
    End Sub

    Public Sub Unlock(ByVal id As Integer)
        Monitor.Exit(LockObject(id))
    End Sub

End Class

Public Module LiveViewSupport

    ''' <summary>
    ''' Stores the value under the key in the application's settings store, where
    ''' GetSettingString reads it back.
    ''' </summary>
    Public Sub WriteRegistryKeys(ByVal key As String, ByVal value As Object)
        App_Globals.AppGlobal.SaveSetting(key, value)
    End Sub

    ''' <summary>
    ''' Runs the action on the thread that owns the control, waiting for it to finish.
    ''' </summary>
    <Extension()>
    Public Sub UiThreadEx(ByVal control As Control, ByVal action As Action)
        If control.InvokeRequired Then
            control.Invoke(action)
        Else
            action()
        End If
    End Sub

End Module
