Imports Xunit
Imports VentsimUI
Imports DevExpress.XtraVerticalGrid.Rows

Namespace UI.DevExpressDialogs
    ''' <summary>The values behind the airway property pages and the grid's row operations.</summary>
    Public Class PropertyPageTests

        Private Shared Function Descriptor() As PropertyGridPropertyDescriptor
            ' Each call gives fresh OriginalValue and CurrentValue objects, so no test shares
            ' values with another.
            Return New PropertyGridPropertyDescriptor("Friction", New Attribute() {}) With {
                .OriginalValue = New PropertyGridPropertyValue, .CurrentValue = New PropertyGridPropertyValue}
        End Function

        <Fact>
        Public Sub EditIsDirtyUntilSavedBack()
            Dim pd = Descriptor()
            pd.InitialiseSingle(0.012F)
            Assert.False(pd.IsDirty())
            ' Changing the current setting from 0.012 to 0.015 makes the descriptor dirty. Saving
            ' 0.015 back is expected to update the original so the two agree again.
            pd.CurrentValue.Setting = 0.015F
            Assert.True(pd.IsDirty())
            pd.SaveSingle(0.015F)
            Assert.False(pd.IsDirty())
            Assert.Equal(0.015F, CSng(pd.OriginalValue.DisplayValue))
        End Sub

        <Fact>
        Public Sub ListValueGivesTheChosenItem()
            Dim pd = Descriptor()
            Dim items As New List(Of ComboListItem) From {New ComboListItem("Intake", 0), New ComboListItem("Return", 1)}
            ' Initialising with 1 selects "Return". Updating with the index 1 keeps that choice,
            ' while updating without an index leaves nothing selected.
            pd.InitialiseCollection(1, items)
            Assert.Equal("Return", pd.GetSelectedItem())
            pd.UpdateCollection(items, 1)
            Assert.Equal("Return", pd.GetSelectedItem())
            pd.UpdateCollection(items)
            Assert.Null(pd.GetSelectedItem())
        End Sub

        <Theory>
        <InlineData(5, 5, True)>
        <InlineData(5, 7, False)>
        <InlineData(5, 0, False)>
        <InlineData(0, 0, True)>
        <InlineData(0, 5, False)>
        Public Sub MultipleSelectionIsIdenticalOnlyWhenValuesAgree(first As Integer, second As Integer, identical As Boolean)
            Dim pd = Descriptor()
            ' The first check always leaves Identical True. The second check decides: equal pairs
            ' (5 and 5, 0 and 0) stay identical, and any differing pair clears it, including zero
            ' against non-zero either way round.
            pd.CheckIdentical(first, 0)
            Assert.True(pd.Identical)
            pd.CheckIdentical(second, 0)
            Assert.Equal(identical, pd.Identical)
        End Sub

        <Fact>
        Public Sub RowOperationsExpandAndCollapseRows()
            Dim rows = {New CategoryRow("Size"), New CategoryRow("Resistance"), New CategoryRow("Heat")}
            For Each row In rows
                ' Every row is expanded first, so the collapse step has open rows to close.
                Call New ExpandAllOperation().Execute(row)
            Next
            Dim keep = rows(1)
            For Each row In rows
                ' The same operation, built around the middle row, is run on each row. Only
                ' "Resistance" should stay expanded, giving False, True, False.
                Call New CollapseAllButThisOperation(keep).Execute(row)
            Next
            Assert.Equal({False, True, False}, rows.Select(Function(r) r.Expanded))
        End Sub

    End Class
End Namespace
