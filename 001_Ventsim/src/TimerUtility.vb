' Measures elapsed time with the high-resolution performance counter and also hands out one shared
' random number generator. Timer keeps its start count, frequency and last delta in shared fields,
' so every caller works against the same start point. Its first call reads the frequency and the
' start count. Reset commands move the start point, and the elapsed commands read the counter
' again and scale by the frequency. The counter and frequency wrappers call kernel32 and switch to
' Stopwatch for good once that library cannot be found.
Imports CyreVan.Forms
''' <summary>
''' High resolution Timer
''' </summary>
Public Class TimerUtility
    'high resolution timer functions

    <System.Security.SuppressUnmanagedCodeSecurity()>
    Private Declare Function QueryPerformanceCounterKernel32 Lib "kernel32" Alias "QueryPerformanceCounter" (ByRef lpPerformanceCount As Long) As Boolean
    <System.Security.SuppressUnmanagedCodeSecurity()>
    Private Declare Function QueryPerformanceFrequencyKernel32 Lib "kernel32" Alias "QueryPerformanceFrequency" (ByRef lpFrequency As Long) As Boolean
    ''' <summary>
    ''' Set at the first call that finds no kernel32 (Mono off Windows); from then on the counter is
    ''' Stopwatch's, the same counter, without a failed call each time.
    ''' </summary>
    Private Shared kernel32Missing As Boolean = False
    ''' <summary>
    ''' kernel32's counter; where there is no kernel32, Stopwatch's timestamp.
    ''' </summary>
    Private Shared Function QueryPerformanceCounter(ByRef lpPerformanceCount As Long) As Boolean
        ' Once the flag is set the native call is skipped entirely. Only DllNotFoundException is
        ' caught, so any other exception from the call reaches the caller.
        If Not kernel32Missing Then
            Try
                Return QueryPerformanceCounterKernel32(lpPerformanceCount)
            Catch ex As DllNotFoundException
                kernel32Missing = True
            End Try
        End If
        ' Reached after the first failed load and on every later call. Because both wrappers share
        ' the flag, the counter and the frequency come from the same source.
        lpPerformanceCount = Stopwatch.GetTimestamp()
        Return True
    End Function
    Private Shared Function QueryPerformanceFrequency(ByRef lpFrequency As Long) As Boolean
        If Not kernel32Missing Then
            Try
                Return QueryPerformanceFrequencyKernel32(lpFrequency)
            Catch ex As DllNotFoundException
                kernel32Missing = True
            End Try
        End If
        lpFrequency = Stopwatch.Frequency
        Return True
    End Function
    <System.Security.SuppressUnmanagedCodeSecurity()>
    Public Declare Function timeGetTime Lib "winmm.dll" () As Integer
    Private Shared TimerStarted As Boolean = False
    Private Shared OldTimerOn As Boolean = False
    Private Shared UsingDx As Boolean = True
    Private Shared PerfStart As Long = 0
    Private Shared PerfStop As Long = 0
    Private Shared PerfFreq As Long = 0
    Private Shared DXStart As Long = 0
    Private Shared DXStop As Long = 0
    Private Shared PerfDelta As Double = 0.0
    Private Shared DXDelta As Double = 0.0
    Private Shared DMMStart As Double = 0.0
    Private Shared DMMStart2 As Double = 0.0

    ''' <summary>
    ''' One instance is reused through Rnd, so callers draw from a single sequence instead of
    ''' creating generators that could share a seed.
    ''' </summary>
    Private Shared m_RndInstance As New Random()
    Private Shared lastTime As Integer = System.Environment.TickCount

    Public Sub New()
    End Sub
    Public Shared Function Timer(ByVal command As DirectXTimer) As Double
        ' While OldTimerOn is set, every command returns 0 without touching the counter.
        If OldTimerOn Then Return 0
        ' Initialisation is lazy, so an Elapsed call with no prior Reset measures from the first
        ' call to Timer of any kind.
        If Not TimerStarted Then
            'get the frequency of perfcounter
            Call QueryPerformanceFrequency(PerfFreq)
            Call QueryPerformanceCounter(PerfStart)
            TimerStarted = True
        End If
        Select Case command
            Case DirectXTimer.Reset
                'set the timer to zero
                Call QueryPerformanceCounter(PerfStart)
                PerfDelta = 0.0
            Case DirectXTimer.Reset_Elapsed
                'set the timer to zero
                Call QueryPerformanceCounter(PerfStart)
                PerfDelta = 0.0
                Return 0.0
            Case DirectXTimer.Elapsed
                Call QueryPerformanceCounter(PerfStop)
                ' Example: PerfStart 1,000, PerfStop 3,500,000 and PerfFreq 10,000,000 give a
                ' delta of 3,499,000 ticks. That returns 0.3499 seconds here, or 349.9 from
                ' Elapsedx1000.
                PerfDelta = PerfStop - PerfStart
                Return PerfDelta / PerfFreq
            Case DirectXTimer.TickCount
                Call QueryPerformanceCounter(PerfStop)
                PerfDelta = PerfStop - PerfStart
                ' The value is in raw counter units; divide it by the TickCountPerSec result to
                ' get seconds.
                Return PerfDelta 'returns tick count
            Case DirectXTimer.TickCountPerSec
                ' Returns the frequency cached at the first call without reading the counter.
                Return PerfFreq 'make the call with tickcount per second
            Case DirectXTimer.Elapsedx1000
                Call QueryPerformanceCounter(PerfStop)
                PerfDelta = PerfStop - PerfStart
                Return (PerfDelta / PerfFreq) * 1000.0
        End Select
    End Function
    Public Shared ReadOnly Property Rnd() As Random
        Get
            Return m_RndInstance
        End Get
    End Property

End Class
