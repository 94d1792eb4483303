' Lists the graphic names held by _scene.arrGraphics and lets the user delete, show, hide or
' recolour them. LoadBox leaves out the first N + 1 names, so list position p addresses
' arrGraphics index p + N + 1. LoadBox must rebuild the list after any removal to keep that
' mapping true. Each handler that changes the scene calls initUndo before changing anything.
' Context-menu items forward to the button handlers, so both paths keep the same selection
' thresholds.
Imports System.Math
Imports System.Drawing.Drawing2D ' Access to Brush Classes
Imports System.Drawing.Color
Public Class frmReferenceManager
    Private Sub frmReferenceManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadBox()
    End Sub
    ''' <summary>
    ''' Rebuilds the list from scratch. i counts every name from 0, and only names past position N
    ''' are added. For example, with N = 2 the fourth name (i = 3) becomes list item 0, which is why
    ''' the handlers add N + 1 to a list position.
    ''' </summary>
    Public Sub LoadBox()
        ListBox1.Items.Clear()
        Dim strItem As String
        Dim i As Integer
        For Each strItem In _scene.arrGraphics.strGraphicName()
            If i > N Then
                ListBox1.Items.Add(strItem)
            End If
            i = i + 1
        Next
    End Sub
    ''' <summary>
    ''' Show and Hide are enabled for two or more selected items, matching the i &gt; 1 tests in
    ''' their handlers; Delete needs one.
    ''' </summary>
    Private Sub UpdateButtons()
        Dim i As Integer = ListBox1.SelectedItems.Count
        btnHide.Enabled = IIf(i > 1, True, False)
        btnShow.Enabled = IIf(i > 1, True, False)
        cmdDelete.Enabled = IIf(i >= 1, True, False)
    End Sub
    ''' <summary>
    ''' Returns the list position of each selected item. With nothing selected the array is empty
    ''' (upper bound -1).
    ''' </summary>
    Private Function GetSelectedIndices() As Integer()
        Dim i As Integer = ListBox1.SelectedItems.Count - 1
        Dim out(i) As Integer
        Dim j As Integer
        For Each selIndex In ListBox1.SelectedIndices
            out(j) = selIndex
            j = j + 1
        Next
        Return out
    End Function
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' The undo call comes before the delete. Afterwards LoadBox rebuilds the list, so
        ' positions again line up with arrGraphics offset by N + 1.
        initUndo()
        ListBoxDeleteItems(ListBox1)
        LoadBox()
    End Sub
    Private Sub btnRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveAll.Click
        ' The selection is cleared before ListBoxDeleteItems is called. The same undo, delete and
        ' reload order as cmdDelete_Click then follows.
        ListBox1.SelectedItems.Clear()
        initUndo()
        ListBoxDeleteItems(ListBox1)
        LoadBox()
    End Sub
    ''' <summary>
    ''' Button states are refreshed after each mouse click on the list.
    ''' </summary>
    Private Sub ListBox1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseClick
        UpdateButtons()
    End Sub
    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click

        ' bulk show
        Dim i As Integer = ListBox1.SelectedItems.Count
        ' With one item or none selected, nothing changes and initUndo is not called.
        If i > 1 Then
            initUndo()
            Dim indices() As Integer = GetSelectedIndices()
            For Each j In indices
                ' List positions from GetSelectedIndices are moved past the N + 1 graphics that
                ' LoadBox leaves out, to address arrGraphics.
                _scene.arrGraphics(j + N + 1).GraphicChecked = True
            Next
        End If
    End Sub
    Private Sub btnHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHide.Click
        ' bulk hide
        Dim i As Integer = ListBox1.SelectedItems.Count
        If i > 1 Then
            initUndo()
            Dim indices() As Integer = GetSelectedIndices()
            For Each j In indices
                _scene.arrGraphics(j + N + 1).GraphicChecked = False
            Next
        End If
    End Sub
    ''' <summary>
    ''' Walks indexes 0 to num_graphics - 1, including the first N + 1 entries the list never shows.
    ''' With num_graphics = 0 the loop and initUndo are both skipped.
    ''' </summary>
    Private Sub btnShowALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowALL.Click
        ' Show all
        Dim i As Integer = _scene.arrGraphics.num_graphics
        If i > 0 Then
            initUndo()
            Dim j As Integer
            While j < i
                _scene.arrGraphics(j).GraphicChecked = True
                j = j + 1
            End While
        End If
    End Sub
    Private Sub btnHideAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHideAll.Click
        ' Hide all
        Dim i As Integer = _scene.arrGraphics.num_graphics
        If i > 0 Then
            initUndo()
            Dim j As Integer
            While j < i
                _scene.arrGraphics(j).GraphicChecked = False
                j = j + 1
            End While
        End If
    End Sub
    ''' <summary>
    ''' Selected positions are captured before the modal dialog opens. On Cancel, PanelColour and
    ''' every graphic are left as they were and initUndo is not called.
    ''' </summary>
    Private Sub contextColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextColour.Click
        'Colour selection
        Dim i As Integer = ListBox1.SelectedItems.Count
        If i > 0 Then
            Dim CurColor As System.Drawing.Color
            Dim intTmpCount As Integer = ListBox1.SelectedItems.Count
            Dim indices() As Integer = GetSelectedIndices()
            If ColorDialog1.ShowDialog(Me) <> Windows.Forms.DialogResult.Cancel Then
                CurColor = ColorDialog1.Color
                PanelColour.BackColor = CurColor
                initUndo()
                For Each j In indices
                    _scene.arrGraphics(j + N + 1).GraphicColour = CurColor
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Menu items reuse the button handlers, so Hide and Show from the menu also need two or more
    ''' selected items.
    ''' </summary>
    Private Sub HideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideToolStripMenuItem.Click
        btnHide_Click(sender, e)
    End Sub
    Private Sub ShowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowToolStripMenuItem.Click
        btnShow_Click(sender, e)
    End Sub
    Private Sub RemoveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveToolStripMenuItem.Click
        cmdDelete_Click(sender, e)
    End Sub
    Private Sub RenameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RenameToolStripMenuItem.Click
        MsgBox("TODO")
    End Sub
    Private Sub OnOptionClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub OnToolClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' These three forward their own sender and e, which the button handlers never read.
    ''' </summary>
    Private Sub ShowSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnShow_Click(sender, e)
    End Sub
    Private Sub HideSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnHide_Click(sender, e)
    End Sub
    Private Sub DeleteSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmdDelete_Click(sender, e)
    End Sub
End Class
