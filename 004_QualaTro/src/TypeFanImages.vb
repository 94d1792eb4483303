' Holds a fan curve picture with the rectangles that place and crop it, four-component data limits
' and log-scale flags. The class is binary-serializable, but the Image field is excluded, so a
' deserialized instance has no picture until one is assigned again.
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Drawing

<System.Serializable()> Public Class TypeFanImages
    Public imagePointerID As Integer
    ''' <summary>
    ''' NonSerialized keeps this field out of binary output, so it is Nothing after deserialization
    ''' while every other public field is written as-is.
    ''' </summary>
    <NonSerialized()> Public curvePicture As Image
    Public curvePictureParameters As RectangleF
    Public curvePictureParametersPower As RectangleF
    Public curvePictureParametersEfficiency As RectangleF
    Public croppedFraction As RectangleF
    Public selectedFraction As RectangleF
    Public curveDataLimitsMax As Point4F
    Public curveDataLimitsMin As Point4F
    Public logQ As Boolean
    Public logP As Boolean
    Public logEff As Boolean
    Public logPower As Boolean
    Public Property CurvePictureString As String
        Get
        End Get
        Set(value As String)
        End Set
    End Property
    Public Function Clone() As TypeFanImages
    End Function
End Class
