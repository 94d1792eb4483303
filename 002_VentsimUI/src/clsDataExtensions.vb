' Three plain value structures with public fields. DataPoints holds an integer ID and X, Y and Z
' doubles and is the only one marked Serializable; DataTriangles holds three integer IDs plus
' triangle and colour integers.
Imports DevExpress.Utils
Imports QualaTro

Public Structure DataStrings

    Public PTN As Integer
    Public PVALUE As Integer
    Public XVal As Double
    Public YVal As Double
    Public ZVal As Double
    Public Colour As Integer

End Structure

<Serializable>
Public Structure DataPoints

    Public PID As Integer
    Public XVal As Double
    Public YVal As Double
    Public ZVal As Double

End Structure

Public Structure DataTriangles

    Public PID1 As Integer
    Public PID2 As Integer
    Public PID3 As Integer
    Public Triangle As Integer
    Public Colour As Integer

End Structure
