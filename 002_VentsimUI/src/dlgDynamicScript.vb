' A dialog that builds, runs and stops a dynamic simulation held in the shared
' rootLevelDynamicClass, and also picks a CSV file, edits the sensor list and shows data. Create
' builds a new clsDynamicScriptV3 from the current model path and copies its simulation flags into
' the checkboxes. Run pushes the active sensors, monitor frequency and interpolation setting into
' the script and data class before RunSim, and the same button becomes a kill switch while a run
' is in progress. Test and Run only warn when Create has not yet been called, and most handlers
' log exceptions and show them in a message box instead of rethrowing.
Imports NLog
Imports VB = Microsoft.VisualBasic

Public Class dlgDynamicScript
    Private Shared logger As Logger = LogManager.GetCurrentClassLogger

    Private Sub btnFindExcelFile_Click(sender As Object, e As EventArgs) Handles btnFindExcelFile.Click
        Try
            ' Open browse for file dialog
            Dim dlgOpenFile As New OpenFileDialog With {
                .Title = "Select " & Form1.aliasNameSingular & " Name",
                .CheckFileExists = True,
                .CheckPathExists = True,
                .DefaultExt = "csv",
                .InitialDirectory = VB.Left(TheApp.CurrentModel.Path, TheApp.CurrentModel.Path.Length - VentsimVisual.ProjectFileName.Length),
                .ValidateNames = True,
                .Filter = aliasNameSingular & " names (" + ".csv" + ")|*" + ".csv",
                .Multiselect = False
            }
            If dlgOpenFile.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' Only records the chosen path in the text box; nothing is read from the file
                ' here.
                txt_ExcelFileName.Text = dlgOpenFile.FileName
            End If

        Catch ex As Exception
            logger.Error(ex)
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub dlgDynamicScript_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Load has no Try, so a stored interval outside the numeric control's range raises from
        ' the Value setter.
        nmMonitorFrequency.Value = dataHandler.DataClass.SensorActualOutputInterval_minutes
        chkInterpolate.Checked = dataHandler.DataClass.InterpolateSensors
    End Sub

    ''' <summary>
    ''' Copies six flags one way, from the script to the checkboxes; checkbox changes are never
    ''' written back here.
    ''' </summary>
    Private Sub UpdateSimFlags()
        Try
            chkSimAirflow.Checked = rootLevelDynamicClass.AirFlowOn
            chkSimContaminants.Checked = rootLevelDynamicClass.ContamOn
            chkSimDPM.Checked = rootLevelDynamicClass.DPMOn
            chkSimGases.Checked = rootLevelDynamicClass.GasOn
            chkSimHeat.Checked = rootLevelDynamicClass.HeatOn
            chkSimDust.Checked = rootLevelDynamicClass.DustOn
        Catch ex As Exception
            logger.Error(ex)
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            ' Replaces any earlier script object, so its active sensors and kill state are
            ' discarded.
            rootLevelDynamicClass = New DynamicScript.clsDynamicScriptV3(TheApp.CurrentModel.Path, VentsimVisual.ProjectFileName)
            rootLevelDynamicClass.CreateDynamicScript()
            ' Called after creation so the checkboxes show the flags the new script starts with.
            UpdateSimFlags()
        Catch ex As Exception
            logger.Error(ex)
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub btnTest_Click(sender As Object, e As EventArgs) Handles btnTest.Click
        Try
            If Not rootLevelDynamicClass Is Nothing Then
                Me.Cursor = Cursors.WaitCursor
                'reset the sim flags in case some got turned off in the simulation
                UpdateSimFlags()
                Me.Cursor = Cursors.Default
            Else
                MsgBox("Must first create the dynamic script")
            End If
        Catch ex As Exception
            logger.Error(ex)
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub RunDynamicScript()
        Try
            If Not rootLevelDynamicClass Is Nothing Then
                ' The button caption is the run state: "Run" means idle, anything else means a run
                ' is in progress.
                If btnRun.Text = "Run" Then

                    'keep track of which sensors are actively monitored
                    rootLevelDynamicClass.setActiveSensors = sensorList.mySensors
                    'ensure that the sensors have the correct frequency
                    rootLevelDynamicClass.MonitorFrequency_minutes = CDbl(nmMonitorFrequency.Value)
                    ' The frequency is both stored on the script and written into its sensors.
                    rootLevelDynamicClass.WriteFrequencyDataToSensors(CDbl(nmMonitorFrequency.Value))

                    'check if the interpolate sensor was checked
                    dataHandler.DataClass.InterpolateSensors = chkInterpolate.Checked

                    sensorList.isValid()

                    ' Switched before RunSim so a second click takes the Else branch; Finally
                    ' restores "Run" even if RunSim throws.
                    btnRun.Text = "Kill Run"
                    Try
                        rootLevelDynamicClass.RunSim()
                    Finally
                        btnRun.Text = "Run"
                    End Try

                Else
                    ' Only sets the flag on the script; the caption is put back by the Finally of
                    ' the running call.
                    rootLevelDynamicClass.KillSim = True
                    btnRun.Visible = True
                    btnRun.Refresh()
                End If
            Else
                MsgBox("Must first create the dynamic script")
            End If
        Catch ex As Exception
            logger.Error(ex)
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub btnRun_Click(sender As Object, e As EventArgs) Handles btnRun.Click
        RunDynamicScript()
    End Sub

    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        Try
            dlgDynamicScriptShowData.Show()
        Catch ex As Exception
            logger.Error(ex)
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Function createFakeSensors(ByVal mySensors As List(Of QualaTro.TypeVentsimSensor)) As List(Of QualaTro.TypeVentsimSensor)
        'create a list of fake sensors with the same elevation
        createFakeSensors = New List(Of QualaTro.TypeVentsimSensor)

        ' Groups by exact elevation value, so 100.001 and 100.002 form separate groups even though
        ' both are labelled 100 after rounding.
        For Each elev In mySensors.Select(Function(s) s.Elevation).Distinct().ToList()

            Dim x As List(Of QualaTro.TypeVentsimSensor) = (mySensors.Where(Function(s) s.Elevation = elev)).ToList()
            ' CInt rounds, so sizes stay at 8 below 64 sensors and grow slowly after that, e.g. 80
            ' sensors gives sqrt 8.94, rounded to 9.
            Dim font_size As Integer = CInt(Math.Max(Math.Sqrt(CDbl(x.Count)), 8))
            Dim txt As String = x.Count.ToString & " sensors at " & Math.Round(elev, 2).ToString

            'create a fake sensor for each elevation
            Dim mySensor As New QualaTro.TypeVentsimSensor With {
                        .Name = txt,
                        .deviceNameText = txt,
                        .X = 0.0,
                        .Y = 0.0,
                        .Elevation = elev,
                        .Color = Color.FromArgb(255, 0, 0),
                        .fontSize = font_size,
                        .DeviceBorderColor = Color.FromArgb(0, 0, 0),
                        .DeviceColor = Color.FromArgb(255, 255, 255),
                        .BorderWidth = 2
                    }


            'return the fake sensor list
            createFakeSensors.Add(mySensor)

        Next

        Return createFakeSensors

    End Function

    Private Function extractSensorData() As List(Of QualaTro.TypeVentsimSensor)
        Return Nothing
    End Function

    Private Sub EDITSENSORTAB_btnEditSensorList_Click(sender As Object, e As EventArgs) Handles btnEditSensors.Click
        Me.Cursor = Cursors.WaitCursor
        Try

            If Not sensorList Is Nothing Then

                ' Only warns when a sensor made active earlier is missing from the current list;
                ' nothing is blocked or regenerated.
                If Not rootLevelDynamicClass Is Nothing AndAlso rootLevelDynamicClass.activeSensors.TrueForAll(Function(x) sensorList.mySensors.Contains(x)) = False Then
                    MsgBox("Previously used sensors not in this new sensor list.  Must regenerate the dynamic script.")
                End If

            Else
                MsgBox("No Sensors found in project. Must readin sensor data to add sensors to the network.")
            End If

            ' Show is modeless, so the next lines run as soon as the dialog opens, not after the
            ' user finishes editing.
            dlgSensorList.Show()
            If Not rootLevelDynamicClass Is Nothing AndAlso Not sensorList Is Nothing Then
                rootLevelDynamicClass.setActiveSensors = sensorList.mySensors
            End If
        Catch ex As Exception
            logger.Error(ex)
            MsgBox(ex.ToString)
        End Try
        ' Placed outside the Try so the cursor is reset after an error as well.
        Me.Cursor = Cursors.Default
        Me.Refresh()

    End Sub

End Class
