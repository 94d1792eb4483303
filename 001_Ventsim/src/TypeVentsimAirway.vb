' Holds one airway's data: fan info, from and to node identifiers, line geometry text and a block
' of read-only Single and Double values. The shown methods return fixed results whatever the
' structure holds: standardLength gives True, lineSegment gives Nothing and both Calculate
' functions give 0. LineData is built from four position fields joined by tildes.
Partial Public Structure TypeVentsimAirway

#Region "Public Trivial Properties"

    ' Your fan class info
    Public fanInfo As TypeFanClass

    ''' <summary>
    ''' Declared as Object, so it takes any value and readers must cast it back to its real type
    ''' before use.
    ''' </summary>
    Public acflist As Object

    ''' <summary>
    ''' Node numbers are kept as strings, so matching them is textual: "10" and "010" count as
    ''' different nodes.
    ''' </summary>
    Public FROMNODENo As String
    Public ToNodeNo As String

    ' The standard length of a Airway
    Friend Function standardLength() As Boolean
        ' Returns True for every airway, so callers testing it always take the same branch.
        Return True
    End Function

    ' The frictional pressure drop per square of volume rate (airway_diameter*airway_length /airway_z_coeff)
    Friend ReadOnly Property Y() As Single

    Friend ReadOnly Property FanType() As PublicEnums.fanTypes

    Friend ReadOnly Property LineData As String
        Get
            ' The order is fixed as xyz1, xyz2, xyz3, centreCalcXYZ, so splitting this text on "~"
            ' gives the four parts in that order.
            Return xyz1.ToString() + "~" + xyz2.ToString + "~" + xyz3.ToString() + "~" + centreCalcXYZ.ToString()
        End Get
    End Property


    ' x_diameter/2 + lining_thickness
    Friend ReadOnly Property xLiningDiameter_2() As Single

    ' y_diameter/2 + lining_thickness
    Friend ReadOnly Property yLiningDiameter_2() As Single

    Friend ReadOnly Property centreLine() As lineSegmentDbl3

    ''' <summary>
    ''' The six Decimal coordinates are never read; the getter yields Nothing for any input, so
    ''' callers get no segment back.
    ''' </summary>
    Friend ReadOnly Property lineSegment(x0 As Decimal, y0 As Decimal, z0 As Decimal, x1 As Decimal, y1 As Decimal, z1 As Decimal) As linesegment3d
        Get
            Return Nothing
        End Get
    End Property


#End Region

#Region "Calculated Properties"

    ''' <summary>
    ''' These read-only auto-implemented properties have no setter, so they can be assigned only
    ''' inside the structure, through a constructor or their backing fields; otherwise they keep
    ''' their type's default of 0.
    ''' </summary>
    Friend ReadOnly Property SingleValue01() As Single
    Friend ReadOnly Property SingleValue02() As Single
    Friend ReadOnly Property SingleValue03() As Single
    Friend ReadOnly Property SingleValue04() As Single
    Friend ReadOnly Property DoubleValue01() As Double
    Friend ReadOnly Property DoubleValue02() As Double

    ''' <summary>
    ''' Returns 0 without reading any field, so the result does not depend on the stored values.
    ''' </summary>
    Friend Function CalculateSingle01() As Single
        Return 0
    End Function

    Friend Function CalculateSingle02() As Single
        Return 0
    End Function

    Friend ReadOnly Property DoubleValue03() As Double
    Friend ReadOnly Property DoubleValue04() As Double
    Friend ReadOnly Property DoubleValue05() As Double
    Friend ReadOnly Property DoubleValue06() As Double
    Friend ReadOnly Property SingleValue05() As Single
    Friend ReadOnly Property SingleValue06() As Single
    Friend ReadOnly Property SingleValue07() As Single
    Friend ReadOnly Property SingleValue08() As Single
    Friend ReadOnly Property SingleValue09() As Single
    Friend ReadOnly Property SingleValue10() As Single
    Friend ReadOnly Property SingleValue11() As Single
    Friend ReadOnly Property SingleValue12() As Single
    Friend ReadOnly Property SingleValue13() As Single
    Friend ReadOnly Property SingleValue14() As Single
    Friend ReadOnly Property SingleValue15() As Single
    Friend ReadOnly Property SingleValue16() As Single
    Friend ReadOnly Property SingleValue17() As Single
    Friend ReadOnly Property SingleValue18() As Single
    Friend ReadOnly Property SingleValue19() As Single
    Friend ReadOnly Property SingleValue20() As Single
    Friend ReadOnly Property SingleValue21() As Single
    Friend ReadOnly Property DoubleValue07() As Double
    Friend ReadOnly Property DoubleValue08() As Double
    Friend ReadOnly Property DoubleValue09() As Double
    Friend ReadOnly Property DoubleValue10() As Double
    Friend ReadOnly Property DoubleValue11() As Double
    Friend ReadOnly Property DoubleValue12() As Double

#End Region

End Structure
