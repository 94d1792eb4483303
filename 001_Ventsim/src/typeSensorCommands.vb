''' <summary>
''' Bundles file paths (input, full output, script, mini text) with Boolean switches for each
''' simulation kind and the solver settings; in a new instance every string is Nothing and every
''' flag is False.
''' </summary>
Public Structure typeSensorCommands
#Region " Sensor Generator Simulation Parameters"
    'Sensor Generator Parameters
    Public InputFile As String
    Public FullOutputFile As String
    Public ScriptFile As String

    Public FullOutput As Boolean
    Public SimulateOptions As Integer
    Public simAir As Boolean
    Public simHeat As Boolean
    Public simGas As Boolean
    Public simContaminant As Boolean
    Public simDynamic As Boolean
    Public simFire As Boolean

    Public MiniTextOutput As Boolean
    Public textMiniFile As String
    Public commandLineActivated As Boolean
    Public updateSensors As Boolean


    Public gradientSolverOff As Boolean
    Public multiProcessorOff As Boolean

#End Region
End Structure
