Option Explicit On
Option Strict Off

''' <summary>
''' All of the information stored in a dynamic cell
''' </summary>
<Serializable()> _
Public Structure typeDynaCellInfo
    Public cellNumbers As Single
    Public cellTime As Single
    Public cellMass As Single

    ''' <summary>
    ''' Arguments map by position: x to cellNumbers, y to cellTime, z to cellMass.
    ''' </summary>
    Public Sub New(ByVal x As Single, ByVal y As Single, ByVal z As Single)
        cellNumbers = x
        cellTime = y
        cellMass = z
    End Sub

End Structure
