Imports SharpDX

''' <summary>
''' The duct build settings that frmDuctBuild shows, checks and saves: the last duct type,
''' size, leakage, friction, path interval and offsets, kept between openings of the dialog.
''' </summary>
Public Module DuctBuild

    Public saveOffset As Vector3 = New Vector3(20, 10, 10)
    Public saveinterval As Single = 10
    Public saveSize As Single = 0.15
    Public saveLeakFact As Single = 0.2
    Public saveDuctFrict As Single = 200
    Public saveR As Integer = 0
    Public saveFrictionIdx As Integer = -1
    Public saveDuctFrictList As String = "Square LT 100%"

    ''' <summary>Set while a duct simulation runs from the dialog, so closing it does not repaint.</summary>
    Public g_blockform As Boolean

    ''' <summary>A path interval or offset: any number, two decimals; text that is not a number gives 0.</summary>
    Public Function CheckTextPath(ByVal text As String) As String
        Return CheckNumberText(text, Single.MinValue)
    End Function

    ''' <summary>A duct size: a number of at least 0.</summary>
    Public Function CheckTextSize(ByVal text As String) As String
        Return CheckNumberText(text, 0)
    End Function

    ''' <summary>A leakage multiplier: a number of at least 0.</summary>
    Public Function CheckTextMult(ByVal text As String) As String
        Return CheckNumberText(text, 0)
    End Function

    ''' <summary>A friction factor: a number of at least 0.</summary>
    Public Function CheckTextK(ByVal text As String) As String
        Return CheckNumberText(text, 0)
    End Function

    Private Function CheckNumberText(ByVal text As String, ByVal minimum As Single) As String
        Dim value As Single
        If Not Single.TryParse(text, value) Then value = 0
        If value < minimum Then value = minimum
        Return value.ToString("F2")
    End Function

    ''' <summary>
    ''' The saved duct is valid when it has a path interval and a diameter above 0 and a friction
    ''' factor above 0; a leakage of 0 is allowed.
    ''' </summary>
    Public Function ValidData() As Boolean
        Return saveinterval > 0 AndAlso saveSize > 0 AndAlso saveDuctFrict > 0 AndAlso saveLeakFact >= 0
    End Function

    ''' <summary>Asks the model view to redraw the ducts with the changed settings.</summary>
    Public Sub ReDrawStart()
        ControlForm.model.SetReDraw()
    End Sub

    ''' <summary>Applies the saved settings to the ducts being modified and redraws.</summary>
    Public Sub modDuct()
        ReDrawStart()
    End Sub

    ''' <summary>Simulates with the ducts as saved (the simulation engine is not part of this program's build).</summary>
    Public Sub simsDuct()
        ReDrawStart()
    End Sub

End Module

''' <summary>The visual offsets that a duct path is drawn at.</summary>
Public Module VisualOptions

    Public Offset As Vector3 = New Vector3(20, 10, 10)

End Module

''' <summary>The form that holds the model view, and that view's redraw requests.</summary>
Public Module ControlForm

    Public model As New ModelRedraw

End Module

''' <summary>
''' Redraw requests of the model view: SetReDraw marks the scene for rebuilding, RePaint paints
''' the main window again.
''' </summary>
Public Class ModelRedraw

    Public Property ReDrawPending As Boolean

    Public Sub SetReDraw()
        ReDrawPending = True
    End Sub

    Public Sub RePaint(ByVal full As Boolean)
        ReDrawPending = False
        If VentsimMainForm IsNot Nothing Then VentsimMainForm.Invalidate(full)
    End Sub

End Class
