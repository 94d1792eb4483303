Namespace Global.VentsimConnect

    ''' <summary>
    ''' What the main window offers to a live-view connection. It declares no member: nothing calls
    ''' one through it.
    ''' </summary>
    Public Interface ILiveViewInteraction
    End Interface

    ''' <summary>
    ''' One member of a named object class: Param is the local ID of the object.
    ''' </summary>
    Public Class ClassEntry
        Public Property Param As Integer
    End Class

    ''' <summary>
    ''' A connection to the open model, reading its object classes.
    ''' </summary>
    Public Class VentsimConnection

        ''' <summary>
        ''' The objects of the kind category names ("Controls") whose class is className, one entry
        ''' each; an empty list when none is.
        ''' </summary>
        Public Function GetClass(category As String, className As String) As List(Of ClassEntry)
            Dim kind As VentsimObjects.ObjectType = CType([Enum].Parse(GetType(VentsimObjects.ObjectType), category.TrimEnd("s"c), True), VentsimObjects.ObjectType)
            Return (From obj In VentsimUI.ThisContext.Database.Objects
                    Where obj.ObjectType = kind AndAlso String.Equals(obj.ClassName, className, StringComparison.OrdinalIgnoreCase)
                    Select New ClassEntry With {.Param = obj.LocalID}).ToList()
        End Function

    End Class

End Namespace
