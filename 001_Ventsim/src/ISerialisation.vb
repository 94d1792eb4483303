''' <summary>
''' An object that writes itself to text and reads itself back, in place of the data contract
''' serialiser (clsMaths.ToXml and FromXml hand such objects this work).
''' </summary>
Public Interface ISerialisation
    Function Serialise() As String
    Function Deserialise(ByVal xml As String) As Object
End Interface
