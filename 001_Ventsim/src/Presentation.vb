''' <summary>
''' Refreshes of the 3D view after display settings change (colours, text, arrows, a re-render,
''' the graphics and the main buffer). Plain stand-ins: the renderer is not built into the program.
''' </summary>
Public Module Presentation

    Public Sub PresentationColor()
    End Sub

    Public Sub PresentationText()
    End Sub

    Public Sub PresentationArrow()
    End Sub

    Public Sub PresentationRender()
    End Sub

    Public Sub PresentationGraphicsColors()
    End Sub

    Public Sub PresentationGraphics()
    End Sub

    Public Sub PresentationMainBuffer()
    End Sub

End Module
