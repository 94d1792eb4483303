Namespace Global.VentsimObjects

    ''' <summary>The view a 3D window shows.</summary>
    Public Class ActiveView
    End Class

    ''' <summary>The colours a 3D window draws the model in.</summary>
    Public Class ColorManager
    End Class

End Namespace

''' <summary>A text box drawn in a 3D window.</summary>
Public Class TypeTextBox3D
End Class

Partial Public Class UserInterface
    ''' <summary>What the 3D windows show.</summary>
    Public ReadOnly Property Display As New QualaTro.displayWindowStructure
End Class

Public Module Graphics3DSupport
    ''' <summary>The program's user interface.</summary>
    Public ReadOnly Property UI As New UserInterface
End Module
