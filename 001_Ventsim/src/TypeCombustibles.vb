''' <summary>
''' A combustible material of the fire simulation, as the model's combustible list holds it: its
''' name, and its place in that list.
''' </summary>
<Serializable()> Public Structure TypeCombustibles
    Public name As String
    Public index As Integer
End Structure
