''' <summary>
''' Holds the render page a visibility settings dialog works against, and rebuilds its check-list
''' values whenever that page is set. Construction and later page swaps share one path through
''' UpdateRender, which stores the page and then refreshes the lists. The filter checks accept every
''' list box and every item, so nothing is filtered out by them.
''' </summary>
Public Class dlgVisibilitySettings
    ''' <summary>
    ''' Replaced whole on each UpdateRender call; the dialog keeps only the most recent page.
    ''' </summary>
    Private renderPage As IRenderPage
    Public Sub New(ByRef renderPage As IRenderPage)
        InitializeComponent()
        ' Reuses UpdateRender so a new dialog and a later page swap go through the same steps,
        ' after the designer controls exist.
        UpdateRender(renderPage)
    End Sub

    Public Sub UpdateRender(ByRef renderPage As IRenderPage)
        ' Stored before the refresh, so the refresh runs with the new page already in place.
        Me.renderPage = renderPage
        SetAllCheckedListBoxValues()
    End Sub

    Private Sub GraphicSettingWindows_Deactivate(sender As Object, e As EventArgs)

    End Sub
    Private Sub MyCheckedListBox_MouseLeave(ByVal a As Object, b As Boolean)

    End Sub
    Private Sub MyCheckedListBox_MouseEnter(ByVal a As Object, b As Boolean)

    End Sub

    Private Sub SetAllCheckedListBoxValues()
    End Sub

    Private Function ApplyFilter(a As CheckedListBox) As Boolean
        ' Every list box passes, whatever its contents.
        Return True
    End Function

    Private Sub ListBoxItemChanged(ByVal a As CheckedListBox, b As Integer, c As Boolean)


    End Sub
    Private Function matchesFavouriteType(a As CheckedListBox, b As Integer) As Boolean
        ' Any index in any list box counts as a match, so no item is ever excluded here.
        Return True
    End Function

    Private Sub ListBox_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub VisibilitySettings_FormClosing(sender As Object, e As FormClosingEventArgs)

    End Sub


    Private Sub SetButtons()
    End Sub


    Private Sub AutoLimitsButton2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SquareButton_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub UpdateGraphicSetting(ByVal x As QualaTro.GraphicSetting, showText As Boolean, showIcons As Boolean)

    End Sub

    Private Sub horizontalButton_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub MinDuration_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub frmShowAllToolStripButton_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub VerticalButton_Click(sender As Object, e As EventArgs)

    End Sub


    Private Sub GetAnnotationInfo(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub GoTo_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub UpdateIconSettings()

    End Sub

    Private Sub SetFavouriteTypes()

    End Sub

    Private Sub SetFavouritesList()

    End Sub

    Private Sub ShowTextToggle_Toggled(sender As Object, e As EventArgs)

    End Sub

    Private Sub btn3DView_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TransparencyToggle_Toggled(sender As Object, e As EventArgs)

    End Sub

    Private Sub ResetButton_Click(sender As Object, e As EventArgs)

    End Sub
End Class
