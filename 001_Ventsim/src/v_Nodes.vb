''' <summary>
''' Small from/too pairs of Integer or Long ids and start/end array ranges; v_node_connections nests
''' two v_nodepos ranges.
''' </summary>
Public Structure v_junction_number
    Public from As Integer
    Public too As Integer
End Structure

Public Structure v_nodepos
    Public startarray As Integer
    Public endarray As Integer
End Structure

Public Structure v_node_id
    Public [from] As Long
    Public too As Long
End Structure

Public Structure v_node_connections
    Public [from] As v_nodepos
    Public too As v_nodepos
End Structure
