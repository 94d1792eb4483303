' Defines a point type for reference geometry and a serializable structure of instrument readings.
' ReferencePoint can be built from a single-precision SharpDX Vector3 or a double-precision
' vectordbl3, each with an optional colour and texture coordinate. It implements IComparable(Of
' ReferencePoint), which lets standard sorting order its instances. typeVentlogValues groups
' Single fields for pressures, airflow, temperatures, humidity, gas, dust and smoke levels, and
' door, louvre and fan states.
Imports QualaTro
Imports QualaTro.Geometry
Imports QualaTro.GeneralFunctions
Imports CyreVan
Imports SharpDX


''' <summary>
''' Implementing IComparable(Of ReferencePoint) lets List(Of ReferencePoint).Sort and Array.Sort
''' order points through CompareTo without a separate comparer.
''' </summary>
Public Class ReferencePoint
    Implements IComparable(Of ReferencePoint)

    ''' <summary>
    ''' Public field that defaults to 0, the same as the optional _color value in both parameterised
    ''' constructors.
    ''' </summary>
    Public Color As Integer

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Vector2 is a structure, so the Nothing default for _texturePoint gives a zero texture
    ''' coordinate, not a null reference.
    ''' </summary>
    Public Sub New(_posVector As Vector3, Optional _color As Integer = 0, Optional _texturePoint As Vector2 = Nothing)

    End Sub

    Public Sub New(_posTrue As vectordbl3, Optional _color As Integer = 0, Optional _texturePoint As Vector2 = Nothing)

    End Sub

    Public Function Clone() As ReferencePoint
        Return Nothing
    End Function

    Public Function UpdateFromFileLine(values As String()) As Boolean
        Return True
    End Function

    Public Function CompareTo(other As ReferencePoint) As Integer Implements IComparable(Of ReferencePoint).CompareTo
        Return 0
    End Function

    Public Function ValidateTexturePoint() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' offset is a double-precision vectordbl3, while scale and rotate are Single.
    ''' </summary>
    Public Sub Transform(convert2D As Boolean, swapAxis As Boolean, scale As Single, offset As vectordbl3,
                         rotate As Single, unit As unitnameEnum)

    End Sub

    ''' <summary>
    ''' Unlike Transform's offset, the rotation centre is a single-precision Vector3.
    ''' </summary>
    Public Sub Rotate(angle As Single, centre As Vector3)


    End Sub

End Class

''' <summary>
''' The Serializable attribute marks the structure for runtime serialization. Every field is a
''' Single, 34 in all.
''' </summary>
<Serializable> Public Structure typeVentlogValues
    Public DifferentialPressure As Single
    Public BarometricPressure As Single
    Public FanPressure As Single
    Public PQResistance As Single
    Public AirflowVolume As Single
    Public AirflowVelocity As Single
    Public WetBulbTemp As Single
    Public DryBulbTemp As Single
    Public EffectiveTemp As Single
    Public WetBulbGlobal As Single
    Public RelativeHumidity As Single
    Public Oxygen As Single
    Public CarbonDioxide As Single
    Public Nitrogen As Single
    Public CarbonMonoxide As Single
    Public NitrousOxide As Single
    Public NitrogenDioxide As Single
    Public NitrogenOxides As Single
    Public SulphurDioxide As Single
    Public Methane As Single
    Public HydrogenSulphide As Single
    Public Ammonia As Single
    Public Radon As Single
    Public DieselParticulates As Single
    Public Silica As Single
    Public NuisanceDust As Single
    Public Smoke As Single
    Public Louve As Single
    Public Door As Single
    Public FanOperating As Single
    Public FanDirection As Single
    Public FanSpeedRPM As Single
    Public FanSpeedPer As Single
    Public TotalRelativePressure As Single
    ''' <summary>
    ''' Because this is a structure, calling Reset on a copy, such as one read from a List indexer,
    ''' affects only that copy and not the stored element.
    ''' </summary>
    Public Sub Reset()

    End Sub


End Structure
