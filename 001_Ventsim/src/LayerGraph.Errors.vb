''' <summary>
''' What the error window (frmError) asks of the layer graph: the selection it clears, the errors
''' it marks, and the view it redraws.
''' </summary>
Partial Public Class LayerGraph

    ''' <summary>The objects marked in error on the graph, by index.</summary>
    Public ReadOnly ErrorItems As New List(Of Integer)

    Public Sub DeselectAll()
        View.Doc.ClearSelection()
    End Sub

    Public Sub clearErrorlist()
        ErrorItems.Clear()
        ControlForm.model.SetReDraw()
    End Sub

    ''' <summary>The view's display has changed (errors shown or hidden): it is drawn again.</summary>
    Public Sub ChangedView()
        ControlForm.model.SetReDraw()
    End Sub

End Class

''' <summary>
''' The error window's view state and its calls on the graph.
''' </summary>
Public Module ErrorView

    ''' <summary>True while the errors are shown in the view (frmError's "Show Errors in view").</summary>
    Public errorDisplay As Boolean

    ''' <summary>When the graph's series were last loaded.</summary>
    Public seriesDate As Date

    ''' <summary>Logs the exception and tells the user of it.</summary>
    Public Sub showError(ByVal ex As Exception)
        logException(ex)
        MsgBox(ex.Message, MsgBoxStyle.Exclamation)
    End Sub

    ''' <summary>A click on the graph paints the main window again.</summary>
    Public Sub ClickGraph(ByVal sender As Object, ByVal e As EventArgs)
        mEcs.clickGraph()
    End Sub

    ''' <summary>Marks the series as loaded now.</summary>
    Public Sub SET_date_and_time()
        seriesDate = Now
    End Sub

    ''' <summary>Reads the graph's series again: every layer of the display is drawn afresh.</summary>
    Public Sub getSeriesData()
        mEcs.repaintLayer(display)
    End Sub

End Module
