''' <summary>
''' The dialog that dlgAirflowConfidence.closeProgressBar brings to the front while trials already
''' started are being cancelled.
''' </summary>
Public Class dlgCancelTrials
    Inherits Form

    Public Sub New()
        Me.Text = "Cancel Trials"
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub
End Class

''' <summary>
''' Which flywheel distributions the results dialog charts: the annual averages or one realization
''' hour.
''' </summary>
Public Enum FlywheelResultMode
    AnnualAveragedResult
    RealizationResult
End Enum

''' <summary>
''' The month, day and hour of the realization the results dialog charts.
''' </summary>
Public Structure AnnualFlywheelDateRealzDataType
    Public month As Integer
    Public day As Integer
    Public hour As Integer
End Structure

''' <summary>
''' One hour of flywheel results; each tuple is one point along the airway.
''' </summary>
Public Class FlywheelResult
    Public FlywheelHeatDistribution As New List(Of Tuple(Of Single, Single, Single, Single))
    Public CoolerDistribution As New List(Of Tuple(Of Single, Single, Single, Single))
    Public FuelUse As New List(Of Tuple(Of Single, Single, Single, Single))
End Class

''' <summary>
''' The annual thermal flywheel results of one airway: temperatures in degrees C, the lag in hours,
''' and the distributions along the airway that the charts show.
''' </summary>
Public Class AnnualFlywheelDataType
    Public DryBulbColdestOrientationTemperature As Single
    Public WetBulbColdestOrientationTemperature As Single
    Public AnnualDryBulbMaximumTemperature As Single
    Public AnnualWetBulbMaximumTemperature As Single
    Public AnnualDryBulbMinimumTemperature As Single
    Public AnnualWetBulbMinimumTemperature As Single
    Public AnnualDryBulbColdestOrientationTemperatureVariance As Single
    Public AnnualWetBulbColdestOrientationTemperatureVariance As Single
    Public AnnualAirwayLagTime As Single
    Public AnnualDryBulbTemperature As New List(Of Single)
    Public AnnualWetBulbTemperature As New List(Of Single)
    Public AlphaList As New List(Of Single)
    Public HeatDistribution As New List(Of Tuple(Of Single, Single, Single, Single))
    Public CoolerDistribution As New List(Of Tuple(Of Single, Single, Single, Single))
    Public FuelUse As New List(Of Tuple(Of Single, Single, Single, Single))
    Public AnnualPreserveFlywheelData As Boolean
    Public FlywheelResultType As FlywheelResultMode
    Public FlywheelRealizationResult As FlywheelResult
    Public AnnualFlywheelRealization As AnnualFlywheelDateRealzDataType
End Class

''' <summary>
''' The annual flywheel results the last simulation left. The thermal simulation itself is not
''' part of this program's user interface: GetAnnualFlywheelResults and GenerateHour keep what
''' they are given.
''' </summary>
Public Class ClsSimulation
    Public Shared annualFlywheelData As New AnnualFlywheelDataType

    Public Shared Sub GetAnnualFlywheelResults(data As AnnualFlywheelDataType)
    End Sub

    Public Shared Sub GenerateHour(month As Integer, day As Integer, hour As Integer, ByRef result As FlywheelResult)
    End Sub
End Class

''' <summary>
''' Temperatures as the model shows them: degrees C, or F when the model is imperial.
''' </summary>
Public Class ClsTemperature
    Public Shared ReadOnly Property Units As String
        Get
            Return If(Old_UnitsConversion.metricUnits, "C", "F")
        End Get
    End Property

    Public Shared Function TempValue(celsius As Single) As Single
        Return If(Old_UnitsConversion.metricUnits, celsius, celsius * 9 / 5 + 32)
    End Function

    ''' <summary>A difference of temperatures in degrees C as the model shows it: 3.5 C is 6.3 F.</summary>
    Public Shared Function TempDifference(celsius As Single) As Single
        Return If(Old_UnitsConversion.metricUnits, celsius, celsius * 9 / 5)
    End Function
End Class

Public Class ClsVentsim
    Public Shared ReadOnly Property pcTemperatureUnits As String
        Get
            Return ClsTemperature.Units
        End Get
    End Property
End Class

''' <summary>
''' Shows a chart image taken from a results dialog.
''' </summary>
Public Class dlgImage
    Inherits Form

    Private ReadOnly picture As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom}

    Public Sub New()
        Me.Text = "Image"
        Me.Controls.Add(picture)
    End Sub

    Public Property TakeBitmap As Bitmap
        Get
            Return CType(picture.Image, Bitmap)
        End Get
        Set(value As Bitmap)
            picture.Image = value
        End Set
    End Property
End Class

Partial Public Class dlgAnnualFlywheelResults
    ''' <summary>
    ''' Puts the chart on the selected tab on the clipboard as an image.
    ''' </summary>
    Private Sub CopyToClipboardHelper(sender As Object, selectedTab As TabPage, selectedTabIndex As Integer)
        Dim image = ChartImage(selectedTab)
        If image IsNot Nothing Then Clipboard.SetImage(image)
    End Sub

    ''' <summary>
    ''' The chart on the tab as an image, or Nothing when the tab holds no chart.
    ''' </summary>
    Private Function ChartImage(selectedTab As TabPage) As Bitmap
        Dim chart = selectedTab?.Controls.OfType(Of DataVisualization.Charting.Chart)().FirstOrDefault()
        If chart Is Nothing Then Return Nothing
        Dim image As New Bitmap(chart.Width, chart.Height)
        chart.DrawToBitmap(image, New Rectangle(0, 0, chart.Width, chart.Height))
        Return image
    End Function
End Class
