' Shows the model's errors and warnings in a DevExpress tree list and keeps that list in step with
' the records it already holds. LoadErrorList reads the records from the current nodes and saves
' which rows are checked and expanded. It then clears the tree and rebuilds it through
' PopulateErrorList, which appends rows in batches of 1000 through PopulateErrorRecord behind a
' progress dialog. The saved checks and expansions are applied again afterwards. Every row stores
' its record as the node's data record and keeps RecordID and ID in columns 5 and 6, which the
' check-state and button-visibility code later reads back. The chkFilterHidden box decides during
' population which records get rows at all.
Imports NLog
Imports VentsimObjects

Public Class dlgError
    Private Shared LOG As Logger = LogManager.GetCurrentClassLogger()

    Public Property AlarmWarning As Boolean = True

    Private _EditFormOpen As Boolean = False

    Private _ErrorFormName As String

    Private _selectErr As Boolean = False

    Private _EndColour As Integer
    Private _StartColour As Integer
    Private _ColourChange As Integer

    ''' <summary>
    ''' Set back to False by the colour button and by every mouse click on the tree.
    ''' </summary>
    Private _isColouring As Boolean = False

#Region "Form Load and Unload"

    Private Sub dlgError_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A close by the user is turned into hiding, so the same instance and its tree stay available to show
        ' again.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    Private Sub ErrorDialog_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Passes key presses on this dialog, wrapped with their sender, to the shared Visualiser's
        ' key handler.
        Dim kd = New VentsimObjects.KeyDown(sender, e)
        VentsimResources.Visualiser.OnKeyDown(Me, kd)
    End Sub

    Private Sub ErrorDialog_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Hide()
    End Sub

#End Region

#Region "Error List Handling"

    ''' <summary>
    ''' Column 1 holds the record's ColourValue text, so the literal values "red" and "orange" tint
    ''' the cell and any other value keeps the default background.
    ''' </summary>
    Public Sub TreeList1_NodeCellStyle(sender As Object, e As DevExpress.XtraTreeList.GetCustomNodeCellStyleEventArgs) Handles errorList.NodeCellStyle

        ' An empty colour cell would make ToString fail, so the style is left unchanged.
        If IsNothing(e.Node.Item(1)) Then
            Return
        End If
        If e.Node.Item(1).ToString() = "red" Then
            e.Appearance.BackColor = Color.Red
        End If
        If e.Node.Item(1).ToString() = "orange" Then
            e.Appearance.BackColor = Color.Orange
        End If

    End Sub

    Public Sub LoadErrorList()
        LOG.Trace("LoadErrorList")

        Dim bExpanded As Boolean = False

        ' The records, checked IDs and expanded nodes must all be read before ClearNodes below,
        ' because they come from the nodes that call removes.
        Dim errors As List(Of ErrorOrWarningRecord) = errorList.GetDataRecordsByNode().OfType(Of VentsimObjects.ErrorOrWarningRecord)().ToList()
        Dim checkedErrorsAndWarningIdsWithOriginalIndices = GetCheckedErrorsAndWarningIdsWithOriginalIndices.ToList()
        Dim expandedNodes = GetExpandedNodesByChildNodeText(errorList.GetNodeList())

        Dim visiblecount As Integer = 0

        errorList.ClearNodes()

        Dim progressDlg As New ProgressDialog(bExpanded)

        ' first get the visible errors, then fill that with hidden errors
        progressDlg.maxValue = 20 + errors.Count
        progressDlg.currentValue = 0
        progressDlg.currentTitle = "Load Warnings and Errors"
        progressDlg.currentMessage = "Load Warnings and Errors From Model"

        progressDlg.Location = New Point(Me.Location.X + 50, Me.Location.Y + 50)
        progressDlg.StartPosition = FormStartPosition.Manual
        progressDlg.Show()

        ' Lets the progress dialog paint before the long population work starts.
        Application.DoEvents()


        ' Caps the first pass at 1000 non-hidden records: with 300 visible the first pass loads
        ' 300, and with 2500 visible it loads 1000.
        visiblecount = Math.Min(1000, Math.Max(visiblecount, errors.Where(Function(n) (Not n.Hidden)).Count()))
        progressDlg.currentValue = visiblecount


        ' The sort is the same as allErrors below, with non-hidden first and then by RecordID, so
        ' visibleErrors matches the first visiblecount entries of allErrors.
        Dim visibleErrors As List(Of ErrorOrWarningRecord) = (From a In errors Order By a.Hidden, a.RecordID Where Not a.Hidden Select a).Take(visiblecount).ToList()

        ' currentValue still equals visiblecount here, so this pass fills indices 0 to
        ' visiblecount - 1.
        PopulateErrorList(visibleErrors, 0, progressDlg.currentValue)
        Dim allErrors As List(Of ErrorOrWarningRecord) = (From a In errors Order By a.Hidden, a.RecordID Select a).ToList()

        ' Starts at visiblecount so the records from the first pass are not appended twice: with
        ' 1200 records and 300 visible, the first pass adds 0..299 and this one adds 300..1199.
        PopulateErrorList(allErrors, visiblecount, errors.Count)

        progressDlg.Hide()
        progressDlg.Dispose()

        Dim firstRow As DevExpress.XtraTreeList.Nodes.TreeListNode = errorList.GetNodeList().FirstOrDefault(Function(n) n.Visible)
        LOG.Trace("LoadErrorList.firstRow.[" + If(firstRow IsNot Nothing, firstRow.GetValue(0).ToString(), "") + "]")

        ' Checks are restored only after both passes, once every child row they refer to exists.
        ExpandErrorsByRowIDs(checkedErrorsAndWarningIdsWithOriginalIndices)
        SetExpandedNodesByChildNodeText(errorList.GetNodeList(), expandedNodes)

        ' Focuses the first top-level node so the list opens with a current row.
        If errorList.Nodes.Count > 0 Then
            Dim n As DevExpress.XtraTreeList.Nodes.TreeListNode = errorList.Nodes(0)
            SetActiveError(n)
            errorList.SetFocusedNode(n)
        End If

        LOG.Trace("Leaving LoadErrorList")

    End Sub

    ''' <summary>
    ''' Turns one record field into the cell value for a column key; an unknown key gives an empty
    ''' string, and ObjectName is the only value passed through without ToString.
    ''' </summary>
    Private Function GetCellType(ByVal e As VentsimObjects.ErrorOrWarningRecord, type As String) As Object
        Select Case type
            Case "type"
                Return CType(e.IsError.ToString(), Object)
            Case "color"
                Return CType(e.ColourValue.ToString(), Object)
            Case "range"
                Return CType(e.range.ToString(), Object)
            Case "message"
                Return CType(e.Message.ToString(), Object)
            Case "object"
                Return CType(e.ObjectName, Object)
            Case "id"
                Return CType(e.RecordID.ToString(), Object)
            Case "deposit"
                Return CType(e.DepositID.ToString(), Object)
        End Select

        Return CType(String.Empty, Object)

    End Function

    '// store check state
    Private Function GetCheckedErrorsAndWarningIdsWithOriginalIndices() As List(Of (Integer, Integer))
        ' Each checked row is stored as (RecordID, ID) from columns 5 and 6, which
        ' PopulateErrorRecord fills with those two record values.
        Return errorList.GetNodeList().Where(Function(n) IsChecked(n, 0)).Select(Function(n) (CType(n.GetValue(5), Integer), CType(n.GetValue(6), Integer))).ToList()
    End Function

    Private Sub ExpandErrorsByRowIDs(ByVal checkedErrorsAndWarnings As List(Of (Integer, Integer)))

        errorList.BeginUpdate()

        '//set error as checked in list
        For Each checkedError In checkedErrorsAndWarnings
            ' Group rows carry the same column 5 and 6 values as their child, so the ParentNode
            ' test makes the match land on the child row and not its group header.
            Dim node = errorList.GetNodeList().FirstOrDefault(Function(n) n.ParentNode IsNot Nothing AndAlso CType(n.GetValue(5), Integer) = checkedError.Item1 AndAlso CType(n.GetValue(6), Integer) = checkedError.Item2)
            If node IsNot Nothing Then
                CheckNode(node)
            End If
        Next

        errorList.EndUpdate()

    End Sub

    ''' <summary>
    ''' Appends myErrors(start) through myErrors(finish - 1); when start is not below finish nothing
    ''' is added.
    ''' </summary>
    Private Sub PopulateErrorList(ByVal myErrors As List(Of ErrorOrWarningRecord), ByVal start As Integer, ByVal finish As Integer)
        LOG.Trace("PopulateErrorList start.End:" + start.ToString() + "." + finish.ToString())

        Dim bExpanded As Boolean = False

        Dim progressDlg As New ProgressDialog(bExpanded)

        progressDlg.maxValue = 20 + errorList.Nodes.Count() + finish - start
        progressDlg.currentValue = 20 + errorList.Nodes.Count() + start
        progressDlg.currentTitle = "Merge Warnings and Errors"
        progressDlg.currentMessage = "Merge Warnings and Errors From Model"

        progressDlg.Location = New Point(Me.Location.X + 50, Me.Location.Y + 50)
        progressDlg.StartPosition = FormStartPosition.Manual
        progressDlg.Show()

        ' BeginUpdate and EndUpdate hold back tree repaints until every batch has been appended.
        errorList.BeginUpdate()

        ' Batches of 1000: start 0 and finish 2500 give the runs 0..999, 1000..1999 and
        ' 2000..2499, with the UI pumped after each run.
        For i As Integer = start To finish - 1 Step 1000

            For j As Integer = i To Math.Min(i + 999, finish - 1)
                PopulateErrorRecord(myErrors(j))
            Next
            progressDlg.currentValue = 20 + errorList.Nodes.Count() + Math.Min(i + 999, finish - 1)
            Application.DoEvents()

        Next

        errorList.EndUpdate()

        progressDlg.Hide()
        progressDlg.Dispose()

        LOG.Trace("Leaving PopulateErrorList")

    End Sub

    Private Sub PopulateErrorRecord(ByVal myError As ErrorOrWarningRecord)

        If myError Is Nothing Then
            Return
        End If

        ' With the filter box checked, hidden records and records with an empty DepositList get no
        ' row.
        If myError.Hidden AndAlso chkFilterHidden.Checked Then
            Return
        End If

        If myError.DepositList.Count = 0 AndAlso chkFilterHidden.Checked Then
            Return
        End If

        Dim errorNode As DevExpress.XtraTreeList.Nodes.TreeListNode

        Try
            Dim parentNode As DevExpress.XtraTreeList.Nodes.TreeListNode
            parentNode = myError.ParentNode

            If parentNode IsNot Nothing Then
                ' Columns are ID, colour, deposit, range, message, RecordID and ID, and the record
                ' itself becomes the node's data record.
                errorNode = errorList.AppendNode(New Object() {myError.ID, GetCellType(myError, "color"), GetCellType(myError, "deposit"), GetCellType(myError, "range"), GetCellType(myError, "message"), myError.RecordID, myError.ID}, parentNode, myError)

            Else
                ' A record with no parent gets its own top-level row labelled "Hidden" or
                ' "Visible", with its detail row nested under it.
                parentNode = errorList.AppendNode(New Object() {If(myError.Hidden, "Hidden", "Visible"), GetCellType(myError, "color"), GetCellType(myError, "deposit"), GetCellType(myError, "range"), GetCellType(myError, "message"), myError.RecordID, myError.ID}, Nothing, myError)

                errorNode = errorList.AppendNode(New Object() {myError.ID, GetCellType(myError, "color"), GetCellType(myError, "deposit"), GetCellType(myError, "range"), GetCellType(myError, "message"), myError.RecordID, myError.ID}, parentNode, myError)
            End If

            Return
        Catch ex As Exception
            ' A failure while appending is only logged at trace level, and that record is left out
            ' of the tree.
            LOG.Trace(ex.Message)
        End Try

    End Sub


#Region "Checking and expanding"

    Public Sub UpdateEditButtonVisibility()
        Dim checkedErrorsAndWarnings = GetCheckedErrorsAndWarnings()
        ' Both buttons appear only when exactly one record is checked and that record has at least
        ' one deposit.
        Dim bShowEditOrSelect As Boolean = checkedErrorsAndWarnings.Count() = 1 AndAlso checkedErrorsAndWarnings.First().DepositList.Count() <> 0

        btnEditForm.Visible = bShowEditOrSelect
        BtnSelect.Visible = bShowEditOrSelect
    End Sub

    Private Function GetCheckedErrorsAndWarnings() As List(Of ErrorOrWarningRecord)
        Dim result As New List(Of ErrorOrWarningRecord)

        ' Returns an empty list rather than failing when the tree control does not exist.
        If errorList Is Nothing Then
            Return result
        End If

        For Each node As DevExpress.XtraTreeList.Nodes.TreeListNode In errorList.GetNodeList()
            If IsChecked(node) Then
                Dim err As ErrorOrWarningRecord = errorList.GetDataRecordByNode(node)
                result.Add(err)
            End If
        Next

        Return result

    End Function

    ''' <summary>
    ''' Appends records firstIndex to lastIndex - 1 without clearing the tree, then checks again the
    ''' nodes that were checked before.
    ''' </summary>
    Private Sub ExpandErrorsByIndex(ByVal firstIndex As Integer, ByVal lastIndex As Integer)

        If firstIndex = lastIndex Then
            Return
        End If

        ' Skips the work when the tree already shows more rows than the range needs: with
        ' firstIndex 0, lastIndex 5000 and 1200 visible rows, 1200 > 1000 and nothing happens.
        If errorList.VisibleCount() > Math.Min(lastIndex, firstIndex + 1000) Then
            Return
        End If

        Dim checkedNodes = errorList.GetNodeList().Where(Function(n) n.Checked).ToList()

        ' The records come from the tree's own nodes, ordered with non-hidden first, so the
        ' indices refer to that order.
        Dim errorsList As List(Of ErrorOrWarningRecord) = (From a In errorList.GetDataRecordsByNode().OfType(Of ErrorOrWarningRecord)()
                                                           Order By a.Hidden
                                                           Select a).ToList()

        PopulateErrorList(errorsList, firstIndex, lastIndex)

        For Each ParentNode As DevExpress.XtraTreeList.Nodes.TreeListNode In checkedNodes
            CheckNode(ParentNode)
        Next

    End Sub

    Private Sub UncheckErrors()
        For Each node As DevExpress.XtraTreeList.Nodes.TreeListNode In errorList.GetNodeList()
            UncheckNode(node)
        Next
    End Sub

#End Region

#End Region

    Private Sub ButtonBackToModel_Click(sender As Object, e As EventArgs)
        LOG.Trace("ButtonBackToModel_Click")
        Cursor = Cursors.WaitCursor
        errorList.Enabled = True
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Reloads the whole list, and only when the tree control exists.
    ''' </summary>
    Friend Sub UpdateErrors(Optional ByVal bDoNullList As Boolean = False)
        If Me.errorList IsNot Nothing Then
            LoadErrorList()
        End If

    End Sub


    Private Sub btnEditForm_Click(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' Every call rebuilds the whole list through LoadErrorList.
    ''' </summary>
    Private Sub IdleUpdate(ByVal sender As Object, ByVal e As System.EventArgs)
        UpdateErrors(False)

    End Sub


    Private Sub SetActiveError(ByVal rowIndex As DevExpress.XtraTreeList.Nodes.TreeListNode)

    End Sub


    Private Sub btnColourErrors_Click(sender As Object, e As EventArgs) Handles btnColourErrors.Click

        _isColouring = False
    End Sub

    Private Sub DoNodeSelection(ByVal e As Object)

    End Sub

    Private Sub chkFilterHidden_CheckedChanged(sender As Object, e As EventArgs)


    End Sub

    Friend Sub ColourErrorLegend(arg1 As ArrayList, arg2() As PointF)

        ' arg2 gives the gradient's path points; arg1(0) must hold a Color or the CType call
        ' throws.
        Dim radGradient As New Drawing2D.PathGradientBrush(arg2)
        radGradient.CenterColor = Color.White
        Dim colors(0) As Color
        colors(0) = CType(arg1(0), Color)
        radGradient.SurroundColors = colors
        radGradient.Dispose()

    End Sub


    Private Sub errorList_MouseClick(sender As Object, e As EventArgs) Handles errorList.MouseClick
        _isColouring = False

        Dim checkedErrorsAndWarningsWithOriginalIndices As List(Of (Integer, Integer)) = GetNodeList(errorList.GetNodeList()) _
            .Where(Function(n) n.Checked) _
            .Select(Function(n) (CType(n.GetValue(5), Integer), CType(n.GetValue(6), Integer))) _
            .ToList()
        ' The expanded set is captured before the update block and applied again after it.
        Dim expandedNodes = GetExpandedNodesByChildNodeText(errorList.GetNodeList())

        errorList.BeginUpdate()

        errorList.EndUpdate()

        SetExpandedNodesByChildNodeText(errorList.GetNodeList(), expandedNodes)



    End Sub

    Private Sub UncheckedNodes(Optional checked As Boolean = False, Optional node As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing)

    End Sub

    Private Sub treeList1_NodeModified(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.NodeEventArgs) ''Edit End


    End Sub

    Private Sub treeList1_NodeChecking(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.NodeEventArgs) ''node Check


    End Sub

    Private Sub treeList1_MouseClick(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.RowCellClickEventArgs)


    End Sub

    Private Sub SetCellColors(ByVal eNodeId As Integer)


    End Sub

    ''show tool tip
    Private Sub treeList1_GetActiveObjectInfo(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs)


    End Sub

    Private Sub TreeList1_DataLoaded(ByVal sender As Object, ByVal e As EventArgs)


    End Sub

#Region "change color of selection"

    Private Function CanColor(ByVal c As Object) As Boolean

        ' Accepts any argument.
        Return True

    End Function

    Private Function GetLighterColor(ByVal color As Color, ByVal i As Single) As Color

        Return Brush.LighterColor(color, i)

    End Function

    ''' <summary>
    ''' Interpolates each ARGB channel separately, so with amt 0.5 a red channel of 0 and 200 gives
    ''' 100. Because there is no As clause, the Color comes back typed as Object.
    ''' </summary>
    Private Function LerpColor(ByVal color1 As Color, ByVal color2 As Color, ByVal amt As Double)
        Dim r As Integer = CInt(MathHelper.Lerp(CSng(color1.R), color2.R, amt))
        Dim g As Integer = CInt(MathHelper.Lerp(CSng(color1.G), color2.G, amt))
        Dim b As Integer = CInt(MathHelper.Lerp(CSng(color1.B), color2.B, amt))
        Dim a As Integer = CInt(MathHelper.Lerp(CSng(color1.A), color2.A, amt))
        Return System.Drawing.Color.FromArgb(a, r, g, b)
    End Function


#End Region

    Private Sub btnSim_Click(sender As Object, e As EventArgs)


    End Sub

    Friend Sub ClearSelection()
        ' Resets the selection flag that this form holds.
        _selectErr = False


    End Sub


End Class
