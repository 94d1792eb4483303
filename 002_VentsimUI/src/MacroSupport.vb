Imports VentsimObjects

''' <summary>
''' The model's nodes by their identifiers, in index order.
''' </summary>
Public Class NodeIndex
    Public ids As New List(Of Guid)

    ''' <summary>The index of the node with this identifier; -1 when there is none.</summary>
    Public Function IndexForID(id As Guid) As Integer
        Return ids.IndexOf(id)
    End Function
End Class

Partial Public Class VentSimModel
    Public Shared Node As New NodeIndex
End Class

Partial Public Class ConnectMacros
    ''' <summary>A new macro may be made when none is given.</summary>
    Public Property AddNew As Boolean = True

    ''' <summary>
    ''' Shows the macro to configure, a new one when none is given and AddNew allows; False when
    ''' there is none to configure.
    ''' </summary>
    Public Function ConfigureMacro() As Boolean
        If Macro Is Nothing Then
            If Not AddNew Then Return False
            Macro = New ConnectMacro With {.DevicesAndCommands = New List(Of List(Of ConnectCmd))}
        End If
        UpdateMacro()
        Return True
    End Function
End Class
