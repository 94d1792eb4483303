''' <summary>
''' Dialog for building selections in the document from a selection type plus option check boxes and
''' value combo boxes. InitLists has to run before the dialog is first shown, because it fills the
''' combo boxes that the show handler then positions on their first item. Once AddTickHandler has
''' run, toggling any of the eight option boxes reruns SelectAllButton4_Click. That handler picks
''' one of Select1 to Select4 by comparing the chosen selection type with the stored
''' Saved_SelectionTypes1 entries. A user close only hides the form, so the lists, arrays and
''' indexes held in its fields carry over to the next showing.
''' </summary>
Public Class dlgAdvancedSelect
    ''' <summary>
    ''' Holds the eight option check boxes and, below, the three value combo boxes, both filled in
    ''' InitLists. The check boxes are listed in a different order from the one AddTickHandler uses.
    ''' </summary>
    Private ControlCheckBoxes As List(Of CheckBox)
    Private ControlComboBoxes As List(Of ComboBox)

    Private ConnectionTypes As List(Of String)
    Private ExistTextTypes As List(Of String)
    Private SameTypes As List(Of String)
    Private SaveTypes As List(Of String)
    Private SelectionTypes As List(Of String)

    Private Saved_SelectionTypes1 As List(Of String)
    Private Saved_SelectionTypes4 As List(Of String)
    Private Saved_ExistingTextsTypes As List(Of String)
    Private Saved_SaveTypes As List(Of String)
    Private Saved_SameTypes As List(Of String)
    Private Saved_ConnectionTypes As List(Of String)

    Private DataMapComboBoxList As List(Of String)

    Private FindTypes As List(Of String)
    Private Saved_FindTypes As List(Of String)
    Private FoundTexts As List(Of String)
    Private Saved_FoundTexts As List(Of String)

    Private ComboBoxesToEventHandlerDic As Dictionary(Of String, List(Of Integer))

#Region "Find"

    ''' <summary>
    ''' Values follow declaration order, from Any = 0 to surface = 10. GetFindType returns one of
    ''' them, and LastFindType stores them.
    ''' </summary>
    Enum FindType
        Any
        BranchName
        NodeName
        AirwayIndex
        AirwayUniqueNumber
        HeatSource
        VentLogStationName
        Notes
        SensorName
        ReferenceText
        surface
    End Enum

#End Region

#Region "Select All"
#End Region
#Region "Save"
#End Region

#Region "Connection Types"


#End Region

    Private CurrentProgressIndex As Integer

    ''' <summary>
    ''' These arrays are indexed by i_MultiSelectIndex, as UpdateLastSelected shows. Only
    ''' SelectNextExistTexts is given an array in InitLists.
    ''' </summary>
    Private SelectNext1Array() As String
    Private SelectNextExistingText() As String
    Private SelectNext4Array() As String
    Private SelectNextSaveAs() As String
    Private SelectNextSameType() As String
    Private SelectNextConnectionType() As String
    Private SelectNextSelNOFFIn() As String
    Private SelectNextExistTexts() As String
    Private SelectNextFindText() As String
    ''' <summary>
    ''' These arrays match the selectType, value and index parameters of SaveLastObject.
    ''' </summary>
    Private LastObject() As PublicEnums.TypeSelects
    Private LastValue() As String
    Private LastFindType() As FindType

    Private ChangedFindCombobox As Boolean

    Private savedLastObject As List(Of List(Of Point))
    Private ReferenceTypes As List(Of String)

    Private BranchSaved As List(Of String)
    Private ReadingSaved As List(Of String)
    Private StationSaved As List(Of String)
    Private HeatSaved As List(Of String)
    Private SensorSaved As List(Of String)

    Private CurrSelectComboBoxFlag As PublicEnums.TypeSelects
    Public CurrentSelectMultiFlag As PublicEnums.TypeSelects
    Private i_MultiSelectIndex As Integer
    Private i_ArrayItems As Integer
    Private i_MultiSelectIndex_Original As Integer
    Private CurrentMultiSelectList As List(Of Integer)
    Private AdvanceSelectionItem As String

    ''' <summary>
    ''' Handles VisibleChanged rather than Shown, so it runs on every show and every hide, and the
    ''' early return ignores the hide.
    ''' </summary>
    Private Sub dlgAdvancedSelect_Shown(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Return

        ' Index 0 is "Legend Text", the first entry InitLists adds. On an empty combo box this
        ' line would throw ArgumentOutOfRangeException.
        SelectionTypeComboBox1.SelectedIndex = 0

        ' Both panels are pinned to the top-left corner, so they occupy the same area whichever
        ' one is visible.
        Panel1.Top = 0
        Panel1.Left = 0

        Panel2.Top = 0
        Panel2.Left = 0

        ' Reset on each show, so a find combo change from a previous showing is not carried over.
        ChangedFindCombobox = False


    End Sub

    ''' <summary>
    ''' Calling this twice attaches the handler twice, and one toggle would then run the selection
    ''' twice. Each call should be paired with one RemoveTickHandler call.
    ''' </summary>
    Public Sub AddTickHandler()
        AddHandler AddtoSelectionCheckBox1.CheckedChanged, AddressOf SelectAllButton4_Click
        AddHandler AddtoSelectionCheckBox2.CheckedChanged, AddressOf SelectAllButton4_Click
        AddHandler BothLooseEndsCheckBox8.CheckedChanged, AddressOf SelectAllButton4_Click
        AddHandler SingleLooseEndsCheckBox7.CheckedChanged, AddressOf SelectAllButton4_Click
        AddHandler SameCheckBox2.CheckedChanged, AddressOf SelectAllButton4_Click
        AddHandler ConnectedCheckBox1.CheckedChanged, AddressOf SelectAllButton4_Click
        AddHandler MessageBoxCheckBox6.CheckedChanged, AddressOf SelectAllButton4_Click
        AddHandler VentFireCheckBox1.CheckedChanged, AddressOf SelectAllButton4_Click

    End Sub

    ''' <summary>
    ''' While detached, code can set Checked on these boxes without triggering a reselection.
    ''' Removing a handler that was never attached does nothing.
    ''' </summary>
    Public Sub RemoveTickHandler()
        RemoveHandler AddtoSelectionCheckBox1.CheckedChanged, AddressOf SelectAllButton4_Click
        RemoveHandler AddtoSelectionCheckBox2.CheckedChanged, AddressOf SelectAllButton4_Click
        RemoveHandler BothLooseEndsCheckBox8.CheckedChanged, AddressOf SelectAllButton4_Click
        RemoveHandler SingleLooseEndsCheckBox7.CheckedChanged, AddressOf SelectAllButton4_Click
        RemoveHandler SameCheckBox2.CheckedChanged, AddressOf SelectAllButton4_Click
        RemoveHandler ConnectedCheckBox1.CheckedChanged, AddressOf SelectAllButton4_Click
        RemoveHandler MessageBoxCheckBox6.CheckedChanged, AddressOf SelectAllButton4_Click
        RemoveHandler VentFireCheckBox1.CheckedChanged, AddressOf SelectAllButton4_Click


    End Sub



    ''' <summary>
    ''' The box is only written when it is ticked. CheckedChanged, and with it any wired
    ''' reselection, fires only when the box actually goes from ticked to clear.
    ''' </summary>
    Public Sub UnTick(ByRef checkBox As CheckBox)
        If (checkBox.Checked = True) Then
            checkBox.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Acts on the same three combo boxes that InitLists collects in ControlComboBoxes.
    ''' </summary>
    Public Sub DisableComboBoxes()

        ConnectonTypeComboBox2.Enabled = False
        SaveValueComboBox4.Enabled = False
        SameTypeComboBox3.Enabled = False

    End Sub

    Public Sub EnableComboBoxes()

        ConnectonTypeComboBox2.Enabled = True
        SaveValueComboBox4.Enabled = True
        SameTypeComboBox3.Enabled = True

    End Sub

    ''' <summary>
    ''' Each combo box is cleared before it is filled, so calling this again does not duplicate
    ''' items. List order fixes the item indexes: in SelectionTypeComboBox1, "Legend Text" is 0,
    ''' "Nodes" is 5 and "Multi-Select" is 7.
    ''' </summary>
    Friend Sub InitLists()

        ControlCheckBoxes = New List(Of CheckBox)
        ControlCheckBoxes.Add(AddtoSelectionCheckBox2)
        ControlCheckBoxes.Add(AddtoSelectionCheckBox1)
        ControlCheckBoxes.Add(BothLooseEndsCheckBox8)
        ControlCheckBoxes.Add(SingleLooseEndsCheckBox7)
        ControlCheckBoxes.Add(MessageBoxCheckBox6)
        ControlCheckBoxes.Add(SameCheckBox2)
        ControlCheckBoxes.Add(ConnectedCheckBox1)
        ControlCheckBoxes.Add(VentFireCheckBox1)

        ControlComboBoxes = New List(Of ComboBox)
        ControlComboBoxes.Add(ConnectonTypeComboBox2)
        ControlComboBoxes.Add(SaveValueComboBox4)
        ControlComboBoxes.Add(SameTypeComboBox3)



        'Initialize Combo Boxes
        ConnectionTypes = New List(Of String)
        ConnectionTypes.Add("Installation")
        ConnectionTypes.Add("Barrier/ Oneway")
        ConnectionTypes.Add("Heat")
        ConnectionTypes.Add("Fixed flow")
        ConnectionTypes.Add("Time Constant")
        ConnectionTypes.Add("Multiple Fan")
        ConnectionTypes.Add("Fan Affected")
        ConnectionTypes.Add("Fan Downstream")
        ConnectionTypes.Add("Reference")
        ConnectionTypes.Add("Diffuser")

        ConnectonTypeComboBox2.Items.Clear()
        For Each x In ConnectionTypes
            ConnectonTypeComboBox2.Items.Add(x)
        Next

        ' This list is not loaded into any combo box here, and ExistingTextComboBox1 starts
        ' disabled further down.
        ExistTextTypes = New List(Of String)
        ExistTextTypes.Add("Branch Names")
        ExistTextTypes.Add("Branch Graphic Labels")
        ExistTextTypes.Add("Node Names")
        ExistTextTypes.Add("Node Coordinates")
        ExistTextTypes.Add("Heat Sources")
        ExistTextTypes.Add("Legend Text")
        ExistTextTypes.Add("Legend Text")
        ExistTextTypes.Add("Legend Text")
        ExistTextTypes.Add("Legend Text")

        SameTypes = New List(Of String)
        SameTypes.Add("Size")
        SameTypes.Add("Colour")
        SameTypes.Add("Fan Type")
        SameTypes.Add("Shape")
        SameTypes.Add("Type")

        SameTypeComboBox3.Items.Clear()
        For Each x In SameTypes
            SameTypeComboBox3.Items.Add(x)
        Next

        SaveTypes = New List(Of String)
        SaveTypes.Add("Fan Type")
        SaveTypes.Add("Shape")
        SaveTypes.Add("Group")
        SaveTypes.Add("Style")

        SaveValueComboBox4.Items.Clear()
        For Each x In SaveTypes
            SaveValueComboBox4.Items.Add(x)
        Next


        'Used for changing text of function; the selection type box lists them in list order too.
        SelectionTypes = New List(Of String)
        SelectionTypes.Add("Legend Text")
        SelectionTypes.Add("Branches")
        SelectionTypes.Add("Fans")
        SelectionTypes.Add("Scale Bar")
        SelectionTypes.Add("Drawing Objects")
        SelectionTypes.Add("Nodes")
        SelectionTypes.Add("SmartDuct")
        SelectionTypes.Add("Multi-Select")

        SelectionTypeComboBox1.Items.Clear()
        For Each x In SelectionTypes
            SelectionTypeComboBox1.Items.Add(x)
        Next


        ' The Saved_ lists start empty, and nothing in this method adds to them.
        Saved_SelectionTypes1 = New List(Of String)
        Saved_ExistingTextsTypes = New List(Of String)
        Saved_SaveTypes = New List(Of String)
        Saved_SameTypes = New List(Of String)
        Saved_ConnectionTypes = New List(Of String)
        Saved_SelectionTypes4 = New List(Of String)

        DataMapComboBoxList = New List(Of String)

        ' A zero-length array rather than Nothing, so Length reads 0 instead of throwing.
        SelectNextExistTexts = New String() {}

        ExistingTextComboBox1.Enabled = False

        ComboBoxesToEventHandlerDic = New Dictionary(Of String, List(Of Integer))


    End Sub

    Friend Sub InitFieldValues()

    End Sub

    Private Sub SaveLastObject(ByVal selectType As PublicEnums.TypeSelects, ByVal value As String, ByVal index As Integer)

    End Sub

    Friend Sub ResetSelection()

    End Sub

    Public Sub DetermineDuplicates()

    End Sub

    Private Sub Select1()

    End Sub

    Private Sub Select2()

    End Sub

    Private Sub Select3()

    End Sub

    Private Function GetFindType() As FindType

    End Function

    ''' <summary>
    ''' The FormClosing event is also handled by dlgAdvancedSelect_FormClosing through Handles, so
    ''' both handlers run on close. SetSelectAllEvent takes no parameters and is accepted as a Click
    ''' handler through VB relaxed delegate conversion.
    ''' </summary>
    Private Sub dlgAdvancedSelect_Load(sender As Object, e As EventArgs) Handles Me.Load
        'wireups
        AddHandler KeyPress, AddressOf CommonEvents.Form_KeyPress
        AddHandler FindNextButton.Click, AddressOf FindNextButton_Click
        AddHandler Button2.Click, AddressOf Button2_Click
        AddHandler Button3.Click, AddressOf Button3_Click
        AddHandler Button1.Click, AddressOf Button1_Click
        AddHandler FormClosing, AddressOf DialogFormClosing
        AddHandler SelectAllButton4.Click, AddressOf SetSelectAllEvent
    End Sub

    Private Sub FindNextButton_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Resets field values first, then pans the document view and clears its selection.
    ''' </summary>
    Public Sub ClearAll() Handles ClearButton3.Click
        Call InitFieldValues()
        View.Doc.PanButtonPanView()
        Call View.Doc.ClearSelection()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SetSelectAllEvent()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CancelButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton1.Click

    End Sub

    ''' <summary>
    ''' Only user closes are cancelled and turned into a hide, which keeps this instance and its
    ''' state for the next Show. Other close reasons, such as application exit, go ahead as normal.
    ''' </summary>
    Private Sub dlgAdvancedSelect_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Hidden = True
            Me.Hide()

        End If
    End Sub

    ''' <summary>
    ''' The branches are tested in order, so if two saved entries are equal, the first match wins.
    ''' Text matching entry 5 runs Select4 when SameCheckBox2 is ticked and Select2 when it is not.
    ''' Entry 1 runs Select3, entry 8 runs Select4, and any other text, including an empty one,
    ''' falls through to Select1.
    ''' </summary>
    Private Sub SelectAllButton4_Click(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.WaitCursor
        ' Reading entries 1, 5 and 8 requires Saved_SelectionTypes1 to hold at least nine items;
        ' fewer throws ArgumentOutOfRangeException.
        If SelectionTypeComboBox1.Text = Saved_SelectionTypes1(5) Then
            If SameCheckBox2.Checked = True Then
                Call Select4()
            Else
                Call Select2()
            End If
        ElseIf SelectionTypeComboBox1.Text = Saved_SelectionTypes1(1) Then
            Call Select3()
        ElseIf SelectionTypeComboBox1.Text = Saved_SelectionTypes1(8) Then
            Call Select4()
        Else
            Call Select1()
        End If
        ' The cursor is set to Arrow rather than restored to whatever it was before the wait
        ' cursor.
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub cAddTickHandle(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub SelectNext4()

    End Sub

    Private Sub ComboBoxes_Updated(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Public Sub Find(ByVal selectItem As Boolean, ByVal stepAmount As Integer)

    End Sub

    Private Sub SelectNextButton5_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub InvertSelectionButton6_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub SelectNext1()

    End Sub

    Private Sub SelectNextButton2_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Public Sub FindText(ByVal selectItem As Boolean, Optional ByVal selectall As Boolean = False, Optional ByVal stepamount As Integer = 1)

    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Friend Sub UpdateStatus()

    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub Select4()

    End Sub

    Private Sub SelectionTypeComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FindComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub findTextBox1_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub ConnectedCheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub SameCheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub SingleLooseEndsCheckBox7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub BothLooseEndsCheckBox8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub SaveValueComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub Me_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)

    End Sub

    ''' <summary>
    ''' Advances the progress count and records the current existing-text choice in the slot for
    ''' i_MultiSelectIndex. SelectNextExistingText must already hold more than i_MultiSelectIndex
    ''' elements.
    ''' </summary>
    Public Sub UpdateLastSelected()
        CurrentProgressIndex += 1
        SelectNextExistingText(i_MultiSelectIndex) = ExistingTextComboBox1.Text

    End Sub

    Private Sub ExistingTextComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ExistingTextComboBox1.SelectedIndexChanged

    End Sub

    Private Sub SameTypeComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub


End Class
