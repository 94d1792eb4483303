''' <summary>
''' The reference drawings of the scene that frmReferenceManager lists: each has a name,
''' an on/off state and a colour. The model's own graphics come first, at positions 0 to N;
''' the reference drawings follow them.
''' </summary>
Public Class ReferenceGraphic
    Public GraphicName As String
    Public GraphicChecked As Boolean = True
    Public GraphicColour As Color = Color.White

    Public Sub New(ByVal name As String)
        GraphicName = name
    End Sub

    Public Function Clone() As ReferenceGraphic
        Return DirectCast(MemberwiseClone(), ReferenceGraphic)
    End Function
End Class

''' <summary>The scene's graphics in drawing order, from position 0.</summary>
Public Class ReferenceGraphicList
    Inherits List(Of ReferenceGraphic)

    Public ReadOnly Property num_graphics As Integer
        Get
            Return Count
        End Get
    End Property

    ''' <summary>The names of all graphics, in order.</summary>
    Public Function strGraphicName() As String()
        Return Me.Select(Function(graphic) graphic.GraphicName).ToArray()
    End Function

    Public Function Clone() As ReferenceGraphicList
        Dim copy As New ReferenceGraphicList
        copy.AddRange(Me.Select(Function(graphic) graphic.Clone()))
        Return copy
    End Function

End Class

Public Class ReferenceScene
    Public arrGraphics As New ReferenceGraphicList

    ''' <summary>Draws the view again with the graphics as they now are.</summary>
    Public Sub drawView()
        ControlForm.model.SetReDraw()
        ControlForm.model.RePaint(True)
    End Sub
End Class

Public Module ReferenceSceneGlobals

    Public _scene As New ReferenceScene

    ''' <summary>The last position of arrGraphics that holds the model's own graphics; -1 when none do.</summary>
    Public N As Integer = -1

    ''' <summary>The graphics as they were before each change, last change on top.</summary>
    Public ReadOnly undoGraphics As New Stack(Of ReferenceGraphicList)

    ''' <summary>Records the graphics as they are, so the change that follows can be undone.</summary>
    Public Sub initUndo()
        undoGraphics.Push(_scene.arrGraphics.Clone())
    End Sub

    ''' <summary>
    ''' Deletes the reference drawings selected in the list (list position p is graphic
    ''' p + N + 1); with none selected, every listed drawing is deleted.
    ''' </summary>
    Public Sub ListBoxDeleteItems(ByVal list As ListBox)
        Dim positions As IEnumerable(Of Integer) = If(list.SelectedIndices.Count > 0,
            list.SelectedIndices.Cast(Of Integer)(), Enumerable.Range(0, list.Items.Count))
        For Each p In positions.OrderByDescending(Function(x) x)
            _scene.arrGraphics.RemoveAt(p + N + 1)
        Next
    End Sub

End Module
