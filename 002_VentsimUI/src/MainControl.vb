''' <summary>
''' Holds empty handlers for painting the panels of three split containers, moving their splitters
''' and loading the control, so none of them changes drawing, layout or startup.
''' </summary>
Public Class MainControl
    ''' <summary>
    ''' Receives a PaintEventArgs carrying the Graphics and clip rectangle of the panel being drawn,
    ''' which is where custom drawing for that panel would go.
    ''' </summary>
    Private Sub SplitContainerTopPanel1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs)
    End Sub

    Private Sub SplitContainerTopPanel2_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs)
    End Sub

    Private Sub SplitContainerBottomPanel1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs)
    End Sub

    Private Sub SplitContainerBottomPanel2_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs)
    End Sub

    Private Sub SplitContainerFull_SplitterMoved(sender As Object, e As System.Windows.Forms.SplitterEventArgs)

    End Sub

    ''' <summary>
    ''' Leaves e.Cancel as it arrives, so this handler never stops a splitter drag.
    ''' </summary>
    Private Sub SplitContainerFull_SplitterMoving(sender As Object, e As System.Windows.Forms.SplitterCancelEventArgs)
    End Sub

    Private Sub SplitContainerTop_SplitterMoved(sender As Object, e As System.Windows.Forms.SplitterEventArgs)

    End Sub

    Private Sub SplitContainerTop_SplitterMoving(sender As Object, e As System.Windows.Forms.SplitterCancelEventArgs)
    End Sub

    Private Sub SplitContainerBottom_SplitterMoved(sender As Object, e As System.Windows.Forms.SplitterEventArgs)

    End Sub

    Private Sub SplitContainerBottom_SplitterMoving(sender As Object, e As System.Windows.Forms.SplitterCancelEventArgs)
    End Sub

    Private Sub MainControl_Load(sender As Object, e As System.EventArgs)

    End Sub

End Class
