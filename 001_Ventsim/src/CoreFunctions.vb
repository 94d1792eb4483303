Imports QualaTro
Imports System.Runtime.CompilerServices

''' <summary>
''' Helpers the core types call: new GUIDs for the airway records, and the psychrometric pieces
''' that QualaTro.Psychrometrics does not hold.
''' </summary>
Public Module CoreFunctions

    ''' <summary>
    ''' Saturation vapour pressure (Pa) at a temperature in kelvin (clsMaths iterates in kelvin).
    ''' </summary>
    Public Function pws(ByVal kelvin As Double) As Double
        Return SaturationPressure(kelvin - 273.15)
    End Function

    ''' <summary>
    ''' A new, unique identifier for a record.
    ''' </summary>
    Public Function CreateNewGUID() As TypeGUID
        Return New TypeGUID(Guid.NewGuid())
    End Function

    ''' <summary>
    ''' Compares two strings in ordinal order: below zero when a comes first, zero when they are
    ''' equal, optionally ignoring case.
    ''' </summary>
    Public Function CompareStrings(ByVal a As String, ByVal b As String, ByVal ignoreCase As Boolean) As Integer
        Return String.Compare(a, b, If(ignoreCase, StringComparison.OrdinalIgnoreCase, StringComparison.Ordinal))
    End Function

    ''' <summary>
    ''' The cross product a x b, called on the first vector: (1,0,0).Cross((0,1,0)) gives (0,0,1).
    ''' </summary>
    <Extension()>
    Public Function Cross(ByVal a As Vector3, ByVal b As Vector3) As Vector3
        Return Vector3.Cross(a, b)
    End Function

    ''' <summary>
    ''' The pressure curve a fan is read from, as its record line writes it: the curve's name.
    ''' </summary>
    <Extension()>
    Public Function ToStringFile(ByVal curve As fanPressureCurve, ByVal compareOnly As Boolean) As String
        Return curve.ToString
    End Function

End Module
