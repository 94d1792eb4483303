' Adds members to partial structures: the file header gets a read-only accessor for its model's
' offset, and the node structure gets connection queries and a pressure-drop property.
Imports Ventsim.PublicEnums.licenseTypes
Imports System.runtime.InteropServices
Imports SlimDX

Partial Public Structure TypeDXFPoint
 
End Structure

Partial Public Structure TypeVentsimFileHeader

    ''' <summary>
    ''' Friend and read-only, so code in this assembly can read the offset through the header but
    ''' cannot assign it here. SlimDX Vector3 is a structure, so callers receive a copy.
    ''' </summary>
    Friend ReadOnly Property modelOffset() As Vector3
        Get
            Return model.offset
        End Get
    End Property

End Structure

Partial Public Structure WindowBox3D
 
End Structure

Partial Public Structure TypeNode


#Region "Connected To"
    Public Function ConnectedNode(ByVal queryNode As Integer) As Boolean
        Return True
    End Function

    Public Function ConnectedToAirway(ByVal queryAirway As Integer) As Boolean
        Return True
    End Function

    Public Property pressureDrop() As Double
        Get

            Return 0
        End Get
        Set(ByVal value As Double)

        End Set
    End Property
#End Region
End Structure

Partial Public Structure v_position

End Structure

Partial Public Structure v_LineAttributes

End Structure

Partial Public Structure angle_type

End Structure

Partial Public Structure VectorTriangle

End Structure
