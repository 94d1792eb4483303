Imports System.IO
Imports QualaTro

''' <summary>The open project: the open model's file (TheApp.CurrentModel.Path) and its file name.</summary>
Partial Public Class VentsimVisual
    Public Shared Property ProjectPath As String
        Get
            Return TheApp.CurrentModel.Path
        End Get
        Set(value As String)
            TheApp.CurrentModel.Path = value
        End Set
    End Property
    Public Shared ReadOnly Property ProjectFileName As String
        Get
            Return Path.GetFileName(TheApp.CurrentModel.Path)
        End Get
    End Property
End Class

''' <summary>What the dynamic script dialog calls the files it picks.</summary>
Public Module Form1
    Public Property aliasNameSingular As String = "Dynamic Script"
End Module

''' <summary>How sensor readings are put out.</summary>
Public Class SensorDataClass
    ''' <summary>Minutes between two readings put out for a sensor.</summary>
    Public Property SensorActualOutputInterval_minutes As Double = 1
    ''' <summary>True to interpolate a sensor's readings between two script steps.</summary>
    Public Property InterpolateSensors As Boolean
End Class

Public Class SensorDataHandler
    Public ReadOnly Property DataClass As New SensorDataClass
End Class

''' <summary>The project's sensors: the loggers the model holds (gLoggersInVentsim).</summary>
Public Class ProjectSensors
    Public ReadOnly Property mySensors As List(Of TypeVentsimSensor) = gLoggersInVentsim

    ''' <summary>True when the list holds sensors and each has a name of its own.</summary>
    Public Function isValid() As Boolean
        Return mySensors.Count > 0 AndAlso mySensors.All(Function(s) Not String.IsNullOrEmpty(s.Name)) AndAlso
            mySensors.Select(Function(s) s.Name).Distinct().Count() = mySensors.Count
    End Function
End Class

Public Module DynamicScriptSupport
    Public ReadOnly Property dataHandler As New SensorDataHandler
    ''' <summary>The project's sensors: the model's.</summary>
    Public Property sensorList As New ProjectSensors
    ''' <summary>The dynamic script made last; Nothing until one is made.</summary>
    Public Property rootLevelDynamicClass As DynamicScript.clsDynamicScriptV3
End Module

Namespace DynamicScript

    ''' <summary>
    ''' A dynamic script: sensor values through time, read from the CSV file beside the project
    ''' (the project's path with the extension .csv). A line "Simulate,Airflow,Heat,..." names the
    ''' simulations the script needs (Airflow, Contaminants, DPM, Gases, Heat, Dust); every other
    ''' line but the first (the header) is a step "minutes,sensor name,value".
    ''' </summary>
    Public Class clsDynamicScriptV3

        Private ReadOnly scriptFile As String
        Private ReadOnly steps As New List(Of Tuple(Of Double, String, Double))

        Public Property AirFlowOn As Boolean
        Public Property ContamOn As Boolean
        Public Property DPMOn As Boolean
        Public Property GasOn As Boolean
        Public Property HeatOn As Boolean
        Public Property DustOn As Boolean

        ''' <summary>Minutes between two readings of the run.</summary>
        Public Property MonitorFrequency_minutes As Double = 1
        ''' <summary>Set to end a run before its last step.</summary>
        Public Property KillSim As Boolean
        Public ReadOnly Property activeSensors As New List(Of TypeVentsimSensor)
        ''' <summary>The readings of the last run: Time (minutes), Sensor, Value.</summary>
        Public ReadOnly Property Results As New DataTable("Results")

        Public Sub New(projectPath As String, projectFileName As String)
            scriptFile = Path.ChangeExtension(projectPath, ".csv")
            Results.Columns.Add("Time", GetType(Double))
            Results.Columns.Add("Sensor", GetType(String))
            Results.Columns.Add("Value", GetType(Double))
        End Sub

        ''' <summary>The sensors the run writes to, in place of those it wrote to before.</summary>
        Public WriteOnly Property setActiveSensors As List(Of TypeVentsimSensor)
            Set(value As List(Of TypeVentsimSensor))
                activeSensors.Clear()
                activeSensors.AddRange(value)
            End Set
        End Property

        ''' <summary>Reads the script file: the simulations it needs and its steps.</summary>
        Public Sub CreateDynamicScript()
            steps.Clear()
            For Each line In File.ReadAllLines(scriptFile).Skip(1)
                Dim fields = line.Split(","c).Select(Function(f) f.Trim()).ToArray()
                If fields(0).Equals("Simulate", StringComparison.OrdinalIgnoreCase) Then
                    Dim names = fields.Skip(1).Select(Function(f) f.ToUpperInvariant()).ToList()
                    AirFlowOn = names.Contains("AIRFLOW")
                    ContamOn = names.Contains("CONTAMINANTS")
                    DPMOn = names.Contains("DPM")
                    GasOn = names.Contains("GASES")
                    HeatOn = names.Contains("HEAT")
                    DustOn = names.Contains("DUST")
                ElseIf fields.Length >= 3 Then
                    steps.Add(Tuple.Create(Double.Parse(fields(0), Globalization.CultureInfo.InvariantCulture), fields(1),
                                           Double.Parse(fields(2), Globalization.CultureInfo.InvariantCulture)))
                End If
            Next
        End Sub

        ''' <summary>Gives each active sensor the time between its readings.</summary>
        Public Sub WriteFrequencyDataToSensors(minutes As Double)
            For Each sensor In activeSensors
                sensor.timeSeconds = minutes * 60
            Next
        End Sub

        ''' <summary>
        ''' Runs the script from its first step to its last, a reading every MonitorFrequency_minutes:
        ''' each active sensor takes the value of its last step so far, or the value between its two
        ''' steps around that time when sensors are interpolated. Stops when KillSim is set.
        ''' </summary>
        Public Sub RunSim()
            KillSim = False
            Results.Rows.Clear()
            If steps.Count = 0 OrElse MonitorFrequency_minutes <= 0 Then Return
            Dim lastTime As Double = steps.Max(Function(s) s.Item1)
            Dim time As Double = steps.Min(Function(s) s.Item1)
            While time <= lastTime AndAlso Not KillSim
                For Each sensor In activeSensors
                    Dim own = steps.Where(Function(s) s.Item2 = sensor.Name).OrderBy(Function(s) s.Item1).ToList()
                    Dim before = own.LastOrDefault(Function(s) s.Item1 <= time)
                    If before Is Nothing Then Continue For
                    Dim value As Double = before.Item3
                    Dim after = own.FirstOrDefault(Function(s) s.Item1 > time)
                    If dataHandler.DataClass.InterpolateSensors AndAlso after IsNot Nothing Then
                        value += (after.Item3 - before.Item3) * (time - before.Item1) / (after.Item1 - before.Item1)
                    End If
                    sensor.DataTrue = CSng(value)
                    Results.Rows.Add(time, sensor.Name, value)
                Next
                Application.DoEvents()
                time += MonitorFrequency_minutes
            End While
        End Sub

    End Class

End Namespace

''' <summary>Shows the readings of the last run of the dynamic script.</summary>
Public Class dlgDynamicScriptShowData
    Inherits Form

    Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True}

    Public Sub New()
        Text = "Dynamic Script Data"
        Controls.Add(grid)
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        If rootLevelDynamicClass IsNot Nothing Then grid.DataSource = rootLevelDynamicClass.Results
    End Sub
End Class

''' <summary>Lists the project's sensors.</summary>
Public Class dlgSensorList
    Inherits Form

    Private ReadOnly list As New ListBox With {.Dock = DockStyle.Fill}

    Public Sub New()
        Text = "Sensors"
        Controls.Add(list)
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        list.Items.Clear()
        If sensorList IsNot Nothing Then list.Items.AddRange(sensorList.mySensors.Select(Function(s) s.Name).ToArray())
    End Sub
End Class
