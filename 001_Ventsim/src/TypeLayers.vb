''' <summary>
''' Serializable record of layer choices: primaryLayer and secondaryLayer are public Short fields,
''' while airType is reached through a property.
''' </summary>
<Serializable> Public Structure TypeLayers

    Public primaryLayer As Short
    Public secondaryLayer As Short

    Private airTypeValue As Short
    Public Property airType() As Short
        Get
            Return 0
        End Get
        Set(ByVal value As Short)

        End Set
    End Property

    Public Function ToStringHeader(header As Boolean, compareOnly As Boolean) As String
        Return Nothing
    End Function
End Structure
