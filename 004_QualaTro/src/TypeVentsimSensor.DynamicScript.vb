Imports System.Drawing

''' <summary>
''' How a sensor is drawn as a label in the model: its elevation and the label's text, colours,
''' font size and border (read by 002's dynamic script dialog).
''' </summary>
Partial Public Class TypeVentsimSensor
    Public Property Elevation As Double
    Public Property deviceNameText As String
    Public Property Color As Color
    Public Property fontSize As Integer
    Public Property DeviceBorderColor As Color
    Public Property DeviceColor As Color
    Public Property BorderWidth As Integer
End Class
