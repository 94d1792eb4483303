Imports System.Globalization

''' <summary>The length units a measure can be shown in.</summary>
Public Class UnitRate
    Public Enum DistanceUnit
        ''' <summary>metres</summary>
        m
        ''' <summary>feet</summary>
        f
        ''' <summary>inches</summary>
        i
    End Enum
End Class

Public Module MethodsUnitRate

    ''' <summary>The short name of a length unit: m, ft or in.</summary>
    Public Function GetNameOf(unit As UnitRate.DistanceUnit) As String
        Select Case unit
            Case UnitRate.DistanceUnit.f : Return "ft"
            Case UnitRate.DistanceUnit.i : Return "in"
            Case Else : Return "m"
        End Select
    End Function

    ''' <summary>Metres in one of the unit.</summary>
    Public Function MetresPer(unit As UnitRate.DistanceUnit) As Double
        Select Case unit
            Case UnitRate.DistanceUnit.f : Return 0.3048
            Case UnitRate.DistanceUnit.i : Return 0.0254
            Case Else : Return 1
        End Select
    End Function

End Module

''' <summary>
''' The length unit the program shows, and the conversions the import dialogs make.
''' </summary>
Public Module ImportSupport

    ''' <summary>The length unit the program shows measures in.</summary>
    Public Property LenU As UnitRate.DistanceUnit = UnitRate.DistanceUnit.m

    ''' <summary>A length in fromUnit given in toUnit, e.g. 10 m is 32.808 ft.</summary>
    Public Function ConvertValue(value As Double, fromUnit As UnitRate.DistanceUnit, toUnit As UnitRate.DistanceUnit) As Double
        Return value * MetresPer(fromUnit) / MetresPer(toUnit)
    End Function

    ''' <summary>A measure as shown in a box: up to three decimals, e.g. 32.8084 gives "32.808".</summary>
    Public Function FormatMeasure(value As Double) As String
        Return value.ToString("0.###", CultureInfo.CurrentCulture)
    End Function

    ''' <summary>A scale in metres given in the unit the program shows (LenU).</summary>
    Public Function dvToDMConversion(value As Decimal) As Decimal
        Return CDec(ConvertValue(value, UnitRate.DistanceUnit.m, LenU))
    End Function

End Module

''' <summary>The drawing units and scale of imported files.</summary>
Public Class Workspace

    Public Enum ScaleUnits
        Metres
        Feet
    End Enum

    ''' <summary>How many model units one drawing unit is, and the units of the drawing.</summary>
    Public Class DrawingScale
        Public Property Factor As Decimal = 1D
        Public Property Units As ScaleUnits = ScaleUnits.Metres
    End Class

End Class

''' <summary>What the DXF files to import hold, as frmImport reads it.</summary>
Partial Public Class DxfFilesImporter

    ''' <summary>True when the drawings have height; a 2D drawing lies flat.</summary>
    Public Property ComponentsIs3D As Boolean

    ''' <summary>The layers that hold centrelines.</summary>
    Public ReadOnly Property CntobjLineModels As New List(Of TEIGHA.Data)

    ''' <summary>The layers that hold solids.</summary>
    Public ReadOnly Property SolidModels As New List(Of TEIGHA.Data)

    ''' <summary>The layers that hold openings cut from solids.</summary>
    Public ReadOnly Property SolidOpeningModels As New List(Of TEIGHA.Data)

    Public Property Scaleom As New Workspace.DrawingScale

    ''' <summary>The layers' names as shown, by layer name; Nothing when there are none.</summary>
    Public Property PrintNames As Dictionary(Of String, String)

End Class
