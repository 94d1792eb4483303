''' <summary>
''' Serializable line with two PointF ends, a Long array index and colour, and integer style fields.
''' </summary>
<Serializable> Public Structure v_LineAttributes
    Public [from] As PointF
    Public too As PointF
    Public ArrayPoint As Long
    Public Colour As Long
    Public LineSolid As Integer
    Public LineThick As Integer
End Structure
