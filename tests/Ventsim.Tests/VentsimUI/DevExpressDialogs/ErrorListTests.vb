Imports System.Drawing
Imports Xunit
Imports VentsimUI
Imports VentsimObjects

Namespace UI.DevExpressDialogs
    ''' <summary>The error and warning list.</summary>
    Public Class ErrorListTests

        ''' <summary>
        ''' The RecordID is set to ten times the ID, so a column reading the ID (columns 0 and 6 are
        ''' expected to) can't be mistaken for one reading RecordID. The deposits given become
        ''' DepositList, and passing none gives a record with no items.
        ''' </summary>
        Private Shared Function Record(id As Integer, isError As Boolean, colour As String, hidden As Boolean, ParamArray deposits As Integer()) As ErrorOrWarningRecord
            Return New ErrorOrWarningRecord With {.ID = id, .RecordID = id * 10, .IsError = isError, .ColourValue = colour, .Hidden = hidden,
                .Message = "message " & id, .ObjectName = "airway " & id, .DepositList = deposits.ToList()}
        End Function

        <Fact>
        Public Sub LoadGroupsRecordsUnderVisibleOrHiddenAndKeepsChecksAndColours()
            ' Records are appended as flat root nodes before the load. LoadErrorList is expected
            ' to rebuild them as children of group rows.
            Using dlg As New dlgError
                dlg.errorList.AppendNode(Record(1, True, "red", False, 5), Nothing)
                Dim warning = dlg.errorList.AppendNode(Record(2, False, "orange", True), Nothing)
                ' The check is set before the load, so the assertions show whether it survives the
                ' rebuild.
                warning.Checked = True

                dlg.LoadErrorList()

                Dim roots = dlg.errorList.Nodes.Cast(Of DevExpress.XtraTreeList.Nodes.TreeListNode).ToList()
                ' The groups come out with "Visible" first and "Hidden" second, even though no
                ' visible/hidden order was given when the records were added.
                Assert.Equal({"Visible", "Hidden"}, roots.Select(Function(n) CStr(n.GetValue(0))))
                Assert.Equal(1, CInt(roots(0).Nodes(0).Text.Split("|"c)(0)))
                ' Each group row takes the colour of its records: red from the visible error,
                ' orange from the hidden warning.
                Assert.Equal(Color.Red, roots(0).BackColor)
                Assert.Equal(Color.Orange, roots(1).BackColor)
                ' GetNodeList walks group rows as well as record rows. A single checked node
                ' reading 2 therefore means the check stayed on record 2 and nothing else picked
                ' one up.
                Dim checkedIds = dlg.errorList.GetNodeList().Where(Function(n) n.Checked).Select(Function(n) CInt(n.GetValue(6)))
                Assert.Equal({2}, checkedIds)
            End Using
        End Sub

        <Fact>
        Public Sub FilterLeavesOutHiddenRecordsAndThoseWithoutItems()
            Using dlg As New dlgError
                dlg.errorList.AppendNode(Record(1, True, "red", False, 5), Nothing)
                dlg.errorList.AppendNode(Record(2, False, "orange", True, 6), Nothing)
                dlg.errorList.AppendNode(Record(3, False, "orange", False), Nothing)
                ' With the filter on, record 2 drops because it is hidden and record 3 drops
                ' because its DepositList is empty, leaving only record 1.
                dlg.chkFilterHidden.Checked = True

                dlg.LoadErrorList()

                ' Record rows are told from group rows by having a parent; group rows are roots.
                Assert.Equal({1}, dlg.errorList.GetNodeList().Where(Function(n) n.ParentNode IsNot Nothing).Select(Function(n) CInt(n.GetValue(6))))
            End Using
        End Sub

        ' The rebuilt rows keep their records: a kept check still finds its record, and a second
        ' load with the filter on lists the records again.
        <Fact>
        Public Sub RowsKeepTheirRecordsThroughALoad()
            Using dlg As New dlgError
                ' Record 1 is the only checked record and it has a deposit, which is what lets the
                ' edit button show after the first load.
                dlg.errorList.AppendNode(Record(1, True, "red", False, 5), Nothing).Checked = True
                dlg.errorList.AppendNode(Record(2, False, "orange", True, 6), Nothing)
                dlg.errorList.AppendNode(Record(3, False, "orange", False, 7), Nothing)
                dlg.Show()
                dlg.LoadErrorList()

                ' The second load works from the rows the first load built, not from the rows
                ' appended above. With the filter now on, only hidden record 2 may drop, so
                ' records 1 and 3 must still carry their data.
                dlg.UpdateEditButtonVisibility()
                dlg.chkFilterHidden.Checked = True
                dlg.LoadErrorList()

                Assert.True(dlg.btnEditForm.Visible)
                Assert.Equal({1, 3}, dlg.errorList.GetNodeList().Where(Function(n) n.ParentNode IsNot Nothing).Select(Function(n) CInt(n.GetValue(6))))
            End Using
        End Sub

        ''' <summary>
        ''' The cases are: one checked record with items shows both buttons; one checked record
        ''' without items shows neither; two checked records show neither, even with items.
        ''' </summary>
        <Theory>
        <InlineData(True, False, True)>
        <InlineData(False, False, False)>
        <InlineData(True, True, False)>
        Public Sub EditAndSelectShowOnlyForOneCheckedRecordWithItems(withItems As Boolean, checkBoth As Boolean, shown As Boolean)
            Using dlg As New dlgError
                ' If(withItems, {5}, {}) passes either one deposit or an empty array into the
                ' ParamArray.
                Dim first = dlg.errorList.AppendNode(Record(1, True, "red", False, If(withItems, {5}, {})), Nothing)
                Dim second = dlg.errorList.AppendNode(Record(2, True, "red", False, 6), Nothing)
                first.Checked = True
                second.Checked = checkBoth
                dlg.Show()

                dlg.UpdateEditButtonVisibility()

                Assert.Equal(shown, dlg.btnEditForm.Visible)
                Assert.Equal(shown, dlg.BtnSelect.Visible)
            End Using
        End Sub

        ' More than 1000 unhidden records, stored from the highest RecordID down, are each listed
        ' once.
        <Fact>
        Public Sub ManyUnhiddenRecordsAreEachListedOnce()
            Using dlg As New dlgError
                ' Stepping down from 1002 appends the rows in the reverse of their ID order, and
                ' the count is past 1000.
                For id = 1002 To 1 Step -1
                    dlg.errorList.AppendNode(Record(id, False, "orange", False, 5), Nothing)
                Next

                dlg.LoadErrorList()

                ' Sorting before the compare keeps the test independent of the order the load
                ' lists rows in. A dropped or doubled ID would break the match with 1 to 1002.
                Dim listed = dlg.errorList.GetNodeList().Where(Function(n) n.ParentNode IsNot Nothing).Select(Function(n) CInt(n.GetValue(6))).OrderBy(Function(id) id)
                Assert.Equal(Enumerable.Range(1, 1002), listed)
            End Using
        End Sub

        ' A kept check goes back on the record's row, not on the Visible row above it.
        <Fact>
        Public Sub CheckIsKeptOnTheRecordRow()
            Using dlg As New dlgError
                dlg.errorList.AppendNode(Record(1, True, "red", False, 5), Nothing).Checked = True

                dlg.LoadErrorList()

                Dim checkedNodes = dlg.errorList.GetNodeList().Where(Function(n) n.Checked).ToList()
                Assert.Equal(1, checkedNodes.Count)
                ' Column 0 reading 1 and a non-null parent show the checked node is the record
                ' row, not the "Visible" group row, which is a root.
                Assert.Equal(1, CInt(checkedNodes(0).GetValue(0)))
                Assert.NotNull(checkedNodes(0).ParentNode)
            End Using
        End Sub

        ' Closing by the user only hides the list; a close for the program's exit is let through.
        <Theory>
        <InlineData(System.Windows.Forms.CloseReason.UserClosing, True)>
        <InlineData(System.Windows.Forms.CloseReason.ApplicationExitCall, False)>
        <InlineData(System.Windows.Forms.CloseReason.WindowsShutDown, False)>
        Public Sub OnlyTheUsersCloseIsTurnedIntoHiding(reason As System.Windows.Forms.CloseReason, cancelled As Boolean)
            Using dlg As New dlgError
                Dim closing As New System.Windows.Forms.FormClosingEventArgs(reason, False)
                ' OnFormClosing is protected, so it is reached through reflection with hand-built
                ' event arguments. Cancel coming back True is how the hiding shows up.
                GetType(System.Windows.Forms.Form).GetMethod("OnFormClosing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dlg, {closing})
                Assert.Equal(cancelled, closing.Cancel)
            End Using
        End Sub

    End Class
End Namespace
