' ComboFlags and copyBy are two plain data holders with no logic linking them. ComboFlags keeps
' one independent Boolean for each airway property group: air, fan, heat, gas, shock, the layers
' and so on. copyBy stores values for many of those same groups, each paired with a type code,
' plus notes, an exclusion flag, a gas mix and a cloned marker. Both are filled and read directly
' through public fields.
Imports QualaTro

''' <summary>
''' As a structure, assigning a ComboFlags copies all twenty flags, so setting a flag on the copy
''' leaves the original unchanged.
''' </summary>
Public Structure ComboFlags
    Public airtype As Boolean
    Public favType As Boolean
    Public heatEvent As Boolean
    Public combustionType As Boolean
    Public rockType As Boolean
    Public resType As Boolean
    Public kType As Boolean
    Public leakType As Boolean
    Public ductType As Boolean
    Public wetType As Boolean
    Public shockType As Boolean
    Public pLayerType As Boolean
    Public sLayerType As Boolean
    Public heatType As Boolean
    Public fanType As Boolean
    Public regulatorType As Boolean
    Public shapeType As Boolean
    Public tunnelType As Boolean
    Public sensorType As Boolean
    Public gasType As Boolean

    Public Sub Reset()

    End Sub

End Structure

''' <summary>
''' copyBy is a class, so passing it around shares one instance, and every holder sees the same
''' field changes.
''' </summary>
Public Class copyBy
    Public cloned As Boolean

    Public wallVal As Single
    Public wallType As Short

    Public resVal As Single
    Public resType As Integer
    Public resOrifice As Single

    Public shockVal As Single
    Public shockType As Short

    Public lengthVal As Single
    Public lengthType As Boolean

    Public airType As Short

    Public primaryVal As Short
    Public sencondaryVal As Short

    Public dataDisplayVal As Boolean


    Public heatType As Short
    Public heatActive As Boolean

    Public textAirwayVal As String
    Public textAirwayNodeEntryVal As String
    Public textAirwayNodeExitVal As String

    Public rocktype As Short
    Public tunnelType As Short

    Public notes As String
    Public excluded As Boolean

    Public gasMix As TypeGasManager

    ''' <summary>
    ''' The pq fields form one group of three Single values, an Integer code and two switches, kept
    ''' apart from the earlier resistance and length fields.
    ''' </summary>
    Public pqL As Single
    Public pqP As Single
    Public pqQ As Single
    Public pqRes As Integer
    Public pqActive As Boolean
    Public pqLengthType As Boolean

    Public Overrides Function ToString() As String
        ' Returns Nothing, so converting a copyBy to a string gives no text.
        Return Nothing
    End Function

End Class
