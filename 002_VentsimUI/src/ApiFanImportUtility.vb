Imports QualaTro
Imports RecommendFan
Imports VentsimObjects
Imports VentsimUI.taskBorOverride

''' <summary>
''' Creates a Fan from a fan selection service result and adds it to the current database's fan
''' library.
''' </summary>
Public Class ApiFanImportUtility
  ' fields
  Private ReadOnly fanImportLock As Object

  ' constructors
  Public Sub New()
    ' One lock object per utility instance, passed to every fan it creates.
    Me.fanImportLock = New Object
  End Sub

  ' methods
  Public Function AddApiFan(ByVal returnedFan As RecommendFan.ApiFan) As Fan
    ' Global variables
    Dim db As New VentsimData.clsVentsimDatabase
    db = gDatabase

    Dim existingFan As Fan = Nothing

    ' Create new fan in the VentsimFan database
    Dim fanDatabase As VentsimObjects.clsFanDatabase = VentsimObjects.FanDatabaseCreatorUI.GetDatabase(db)

    ' Find a location to place that damn fan.
    Dim loc As QualaTro.VectorType = FanLibraryUI.GetOpenSpace

    Dim fan As New Fan(FanDatabaseState.nextFanID, loc, fanImportLock)

    ' Modify the fan to be a fan with final pressure .
    If returnedFan IsNot Nothing Then

      ' Create the JSON format object for the GUI display
      Dim apiFanJSON_GUI As RecommendFan.ApiFan = ApiFanConverters.ConvertFanToGUI(returnedFan)
      ApiFanUpdateWithDB(fan)

      ' Set the Options for the fan
      fan.fanData.pressureCurveWasEnteredAsTotal_InWG = 2
      fan.fanData.curveType = FanCurveType.PressureKPa

      ' Get the hashtable with fan details 
      Dim hTable As Hashtable = Nothing
      hTable = CType(packet(apiFanJSON_GUI, nextFanID), Hashtable)

      ' Set some fan data parameters
      fan.fanData.description = CStr(hTable("DESCRIPTION"))
      fan.fanData.labelName = fan.fanData.description
      fan.fanData.labelRotation = 0

      ' The tube is set to circular, so the diameter block always runs and every tube size comes
      ' from Diameter.Size1.
      fan.fanData.tubeShape = TubeShapeType.Circular

      ' Set diameters
      If fan.fanData.tubeShape = TubeShapeType.Circular Then
        fan.fanData.tube_diameter_m = apiFanJSON_GUI.FanDatabase.Diameter.Size1
        fan.fanData.diameter_m = apiFanJSON_GUI.FanDatabase.Diameter.Size1
        fan.fanData.tube_diameter_m = fan.fanData.diameter_m
        fan.diameter_m = fan.fanData.diameter_m
        fan.diameter = ConvertUnitsAndGet(fan.fanData.diameter_m, AllUnitType.Length_m, visibleUnitLength)
        fan.fanData.tube_width_m = apiFanJSON_GUI.FanDatabase.Diameter.Size1
        fan.fanData.tube_height_m = apiFanJSON_GUI.FanDatabase.Diameter.Size1
      End If

      ' Create the works of the fan
      Dim pCurve As RecommendFan.PerformanceCurve = Nothing
      pCurve = CType(GetApiFanValue(apiFanJSON_GUI, "performanceCurves"), RecommendFan.PerformanceCurve)
      If pCurve IsNot Nothing Then
        Me.SetPerformanceCurve(fan, pCurve)
      End If

      ' Additional info
      Me.SetAdditionalInfo(fan, apiFanJSON_GUI, "ADDITIONAL INFO")

      FixFanDirection(fan)

    End If

    fanDatabase.fans.Add(fan)
    fanDatabase.summary_add(fan)

    Return fan

  End Function
  Private Sub FixFanDirection(ByVal fan As Fan)
  End Sub

  ''' <summary>
  ''' fanKeyDescription is not used; the result is performanceCurves or Nothing.
  ''' </summary>
  Private Function GetApiFanValue(ByVal returnedFanJSON As RecommendFan.ApiFan, ByVal fanKeyDescription As String) As Object
    If returnedFanJSON.performanceCurves IsNot Nothing Then
      Return returnedFanJSON.performanceCurves
    End If
    Return Nothing
  End Function

  Private Sub SetPerformanceCurve(ByVal fan As Fan, ByVal pCurve As RecommendFan.PerformanceCurve)

    ' Setup some local variables
    Dim inputFlowValue, rFresh, p1, p2, inputPressureValue As Single

    ' Pair flow and pressure up in chebyshev fan.
    Dim pList As New List(Of QualaTro.FanPointType)

    ' Clear the polynomial.
    fan.fanData.curvePoints.Clear()

    ' Set the maxs
    fan.fanData.activeTimes = {0.0F, 100.0F}
    fan.fanData.lowSpeed = 100

    ' Loop through the points in the curve data
    Dim jPoint1 As Integer = 0
    If pCurve Is Nothing OrElse pCurve.points Is Nothing Then

    Else

      For j = 0 To pCurve.points.Count - 1

        ' Initialize the temporary fan point 
        Dim fp As New QualaTro.FanPointType()
        fp.frequency_hz = 0
        fp.pressureType = PressureConvert.vacuum

        inputFlowValue = pCurve.points(j).flowRate
        rFresh = pCurve.points(j).efficiency
        p1 = pCurve.points(j).totalPressure
        p2 = pCurve.points(j).staticPressure
        inputPressureValue = pCurve.points(j).totalPressure
        ' jPoint1 becomes 1 after the first point with options, so curveType is assigned once per
        ' curve.
        If j = 0 Then jPoint1 = 0
        If pCurve.options IsNot Nothing Then
          If jPoint1 = 0 Then
            fan.fanData.curveType = FanCurveType.PressureKPa
          End If
          jPoint1 = 1

          If inputFlowValue > 0 Then
            fp.volume_m3ps = pCurve.options.flowUnits.ConvertUnitsAndGet(inputFlowValue, e_HumanReadableFanDataUnitFlow_ft3perMin, AllUnitType.Flow_m3ps)

            ' Set the other parameters
            fan.fanData.measurement_ft = pCurve.options.dimension.ConvertUnitsAndGet(1.0F, e_HumanReadableFanDataUnitLength_ft, AllUnitType.Length_m)
            fan.fanData.inlet_area_ft2 = 1

            ' Set flow sign with system flows.
            Select Case fan.fanData.faninlet Is Nothing OrElse fan.fanData.faninlet.isInlet
              Case True
                fp.fanEfficiency = rFresh
                fp.pressure_kPa = pCurve.options.flowPressureMeasure.ConvertUnitsAndGet(p1, e_HumanReadableFanDataUnitPressure_inHg, AllUnitType.Attitude_kPa)
              Case Else
                fp.volume_m3ps = -fp.volume_m3ps
                fp.pressure_kPa = pCurve.options.flowPressureMeasure.ConvertUnitsAndGet(p2, e_HumanReadableFanDataUnitPressure_inHg, AllUnitType.Attitude_kPa)
            End Select
          End If
        End If

        ' Check for min/max input values
        If fp.volume_m3ps < 0 AndAlso (fan.fanData.faninlet Is Nothing OrElse fan.fanData.faninlet.isInlet) Then fp.volume_m3ps = 0
        If fp.pressure_kPa < 0 Then fp.pressure_kPa = 0


        ' Add the point and fill in some other fan parameters
        pList.Add(fp)
        fan.fanData.curvePoints.Add(fp)
        fan.fanData.activeTimes(0) = 0
        fan.fanData.lowSpeed = 100

      Next j

    End If

  End Sub

  Private Sub SetAdditionalInfo(ByVal fan As Fan, ByVal returnedFanJSON As RecommendFan.ApiFan, ByVal APIGuiPartName As String)

    If returnedFanJSON.additionalInfo Is Nothing Then Return

    Return

  End Sub

End Class
