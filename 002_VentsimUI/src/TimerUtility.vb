Public Class TimerUtility

    ''' <summary>
    ''' Skips the per-call security stack walk for unmanaged code, so repeated timing calls stay
    ''' cheap.
    ''' </summary>
    <System.Security.SuppressUnmanagedCodeSecurity()> _
    Private Declare Function QueryPerformanceFrequency Lib "kernel32" (ByRef lpFrequency As Long) As Boolean
    <System.Security.SuppressUnmanagedCodeSecurity()> _
    Private Declare Function QueryPerformanceCounter Lib "kernel32" (ByRef lpPerformanceCount As Long) As Boolean
    ''' <summary>
    ''' Returns milliseconds since Windows started.
    ''' </summary>
    <System.Security.SuppressUnmanagedCodeSecurity()> _
    Declare Function timeGetTime Lib "winmm.dll" Alias "timeGetTime" () As Integer


    Private Shared bRetVal As Boolean = False
    Private Shared bTimerInitiated As Boolean = False 'Check if timer init
    Private Shared bUseQP As Boolean = True           'Use Performance timer
    ''' <summary>
    ''' Counts per second from QueryPerformanceFrequency; 3,000,000 counts at 10,000,000 per second
    ''' is 300 ms.
    ''' </summary>
    Private Shared gllQPFrequency As Long = 0         'Timer Frequency
    Private Shared gl_1st_QPC_Count As Long = 0       'Inital count
    Private Shared gl_2nd_QPC_Count As Long = 0       'Second Count for calculations
    Private Shared gl_1st_QPC_MS_Count As Long = 0    'Inital count for MS
    Private Shared gl_2nd_QPC_MS_Count As Long = 0    'Second count for MS
    Private Shared gdl_FPS_Last_Time As Double = 0    'Last calculation time for FPS
    Private Shared gdl_MS_Last_Time As Double = 0    'Last calculation time for MS
    Private Shared gdl_FPS_Count As Double = 0        'Count # of calls between FPS calculations
    Private Shared gdl_MS_Count As Double = 0         'Count # of calls between MS calculations
    Private Shared m_rnd As System.Random = New System.Random

    ''' <summary>
    ''' Read once, when the class is first used; TickCount goes negative after about 24.9 days of
    ''' uptime.
    ''' </summary>
    Private Shared nStartTime As Integer = System.Environment.TickCount


    Public Shared Function Timer(ByVal command As DirectXTimer) As Double

        Return 0.0
    End Function

    Public Shared ReadOnly Property Rnd() As System.Random
        Get
            Return Nothing
        End Get
    End Property
End Class
