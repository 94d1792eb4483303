''' <summary>
''' Defines two value types for logged readings: one holds a single reading's value, timestamp and
''' units, integer codes for recorder, location, sensor type and group, and free-text context; the
''' other pairs display text with an integer value.
''' </summary>
Public Class VentlogDataStructures
    Public Structure TypeRecordVal
        ''' <summary>
        ''' In a Structure, Dim fields are Public, so callers read and set every field directly.
        ''' </summary>
        Dim RecordUnits As String
        Dim Comments As String
        Dim RecordedBy As Integer
        Dim Location As Integer
        Dim SensorType As Integer
        Dim DateTimeVal As DateTime
        Dim RecordValue As Single
        Dim GroupID As Integer
        Dim ReasonForReading As String
        Dim Activity As String
        Dim SiteStatus As String
        Dim RespiratoryProtection As String
        Dim PersonnelPresent As String

        Public Sub New(RU As String, C As String, RB As Integer, L As Integer, ST As Integer, DTV As DateTime,
                  RV As Single, GID As Integer, ReasonVal As String, ActivityVal As String, SiteStatusVal As String, RespiratoryProtectionVal As String, PersonnelPresentVal As String)
        End Sub
    End Structure

    ''' <summary>
    ''' Being a Structure, assigning or passing a pair copies both fields.
    ''' </summary>
    Public Structure TypeComboPair
        Public Sub New(v As Integer, t As String)
        End Sub
        Public text As String
        Public value As Integer
        Public Overrides Function ToString() As String
            Return Nothing
        End Function
    End Structure
End Class
