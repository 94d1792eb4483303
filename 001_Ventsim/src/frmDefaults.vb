' Shows the object that Activate returns for a named item in a PropertyGrid, and keeps the calling
' form in the shared setForm until this window closes. When a value is edited, a tag is found by
' reading attributes through reflection up the grid rows, and the edited group's value and that
' tag go to ProcessMessage. UpdateMatrix holds flags for the display refreshes that are needed.
' myUpdate runs the flagged refreshes in a fixed order and then clears every flag.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Runtime.InteropServices
Public Class frmDefaults

    ''' <summary>
    ''' Holds whatever Activate returned in the last SetGrid call that had a form; it may be
    ''' Nothing.
    ''' </summary>
    Public propertyObject As Object
    ''' <summary>
    ''' Because UpdateMatrix is a structure, this is never Nothing, and a new value has every flag
    ''' False.
    ''' </summary>
    Private updateNeeded As UpdateMatrix
    ''' <summary>
    ''' Starts True on load and turns False once the sort is changed, so a tab change alters the
    ''' sort at most once per load.
    ''' </summary>
    Private sorted As Boolean

    ''' <summary>
    ''' Does nothing when activeForm is Nothing, and leaves the grid as it was when Activate returns
    ''' Nothing.
    ''' </summary>
    Public Sub SetGrid(ByVal itemName As String, ByRef activeForm As Form)

        If Not activeForm Is Nothing Then
            setForm = activeForm
            Me.Text = ReferenceHelper.Item("frmDefaults") & " (" & DescriptiveName(itemName) & ")"
            ' Removes an ampersand that follows the bracket, so a title ending "(&Fans)" becomes
            ' "(Fans)".
            Me.Text = Me.Text.Replace("(&", "(")
            propertyObject = Activate(itemName)
            If Not propertyObject Is Nothing Then
                PropertyGrid.SelectedObject = propertyObject
                PropertyGrid.ExpandAllGridItems()
            End If
        End If

    End Sub


    ''' <summary>
    ''' Searches depth first and compares each row's label, with the type prefix removed, to the
    ''' resource text for "ID" &amp; itemName. A matching row is selected without searching its
    ''' children. The loop keeps going after a match, so the last match found stays selected.
    ''' </summary>
    Public Sub SearchGridItems(ByVal griditems As GridItemCollection, ByVal itemName As String)

        For Each griditem As GridItem In griditems
            If griditem.ToString.Replace("System.Windows.Forms.PropertyGridInternal.PropertyDescriptorGridEntry: ", "") = My.Resources.ResourceManager.GetString(ReferenceHelper.Item("ID" & itemName)) Then
                PropertyGrid.SelectedGridItem = griditem
            Else
                If Not griditem.GridItems Is Nothing Then
                    If griditem.GridItems.Count > 0 Then
                        SearchGridItems(griditem.GridItems, itemName)
                    End If
                End If
            End If
        Next

    End Sub

    Private Sub frmDefaults_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        setForm = Nothing
    End Sub

    Private Sub frmDefaults_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        updateNeeded = New UpdateMatrix
        sorted = True

    End Sub

    ''' <summary>
    ''' The order is fixed: colours, text, arrows (followed by mainArray.rePos), render, graphics
    ''' colours, graphics, then the main buffer. The resetDisplay, convertVectToTrue, fonts and
    ''' updateGrid flags are not read here.
    ''' </summary>
    Public Sub myUpdate()

        If updateNeeded.updateColors Then
            Call PresentationColor()
        End If
        If updateNeeded.updateText Then
            Call PresentationText()
        End If
        If updateNeeded.updateArrows Then
            Call PresentationArrow()
            Call mainArray.rePos()
        End If
        If updateNeeded.render Then
            Call PresentationRender()
        End If
        If updateNeeded.updateGraphicsColors Then
            Call PresentationGraphicsColors()
        End If
        If updateNeeded.updateGraphics Then
            Call PresentationGraphics()
        End If
        If updateNeeded.updateMainBuffer Then
            Call PresentationMainBuffer()
        End If

        ' Clears every flag, so each refresh runs once for each time it is requested.
        updateNeeded = New UpdateMatrix
    End Sub

    Private Sub PropertyGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PropertyGrid.Click

    End Sub

    Private Sub PropertyGrid_PropertyValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles PropertyGrid.PropertyValueChanged

        ' The object to hand over is the group row holding the edited value. The tag comes from
        ' the first row above it whose first attribute has a public field named tag; category rows
        ' (no property) stand between the groups and the root, and with no such row tag stays 0.
        Dim obj As Object = e.ChangedItem.Parent.Value
        Dim tag As Integer = 0
        Dim row As GridItem = e.ChangedItem.Parent
        Do While row IsNot Nothing AndAlso tag = 0
            If row.PropertyDescriptor IsNot Nothing AndAlso row.PropertyDescriptor.Attributes.Count > 0 Then
                Dim first As Attribute = row.PropertyDescriptor.Attributes.Item(0)
                Dim tagField = first.GetType.GetField("tag")
                ' A tag field that holds 0 does not end the search, so the loop keeps moving up to
                ' the next row.
                If tagField IsNot Nothing Then tag = tagField.GetValue(first)
            End If
            row = row.Parent
        Loop

        ' An edit with no nonzero tag anywhere above it is not passed to ProcessMessage.
        If tag <> 0 Then  'message collector
            ProcessMessage(obj, tag)

        End If

    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Structure UpdateMatrix
        Public updateText As Boolean
        Public updateColors As Boolean
        Public updateArrows As Boolean
        Public resetDisplay As Boolean
        Public render As Boolean
        Public convertVectToTrue As Boolean
        Public updateMainBuffer As Boolean
        Public updateGraphicsColors As Boolean
        Public updateGraphics As Boolean
        Public fonts As Boolean
        Public updateGrid As Boolean
    End Structure

    Private Sub PropertyGrid_PropertyTabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PropertyGrid.PropertyTabChanged
        'resort alphabet
        If sorted AndAlso Not PropertyGrid.SelectedTab Is Nothing Then
            ' The first change to any tab other than "Settings" switches the sort to categorized
            ' alphabetical.
            If PropertyGrid.SelectedTab.TabName <> "Settings" Then
                PropertyGrid.PropertySort = PropertySort.CategorizedAlphabetical
                sorted = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Through the selected item's non-public owner field, reaches the GridEntries of its owner,
    ''' indexes them by gridRowIndex, and reads Browsable. The index therefore counts the owner's
    ''' child rows, and a grid item must already be selected.
    ''' </summary>
    Private Function IsBrowsable(ByRef pgrid As System.Windows.Forms.PropertyGrid, ByVal gridRowIndex As Integer) As Boolean
        Dim row As Reflection.FieldInfo = pgrid.SelectedGridItem.GetType.GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim rows As Object = row.GetValue(pgrid.SelectedGridItem)

        Dim GridEntryCollection As Type = rows.GetType()
        Dim gridEntries As Object = GridEntryCollection.GetProperty("GridEntries").GetValue(rows, Nothing)

        Dim gridEntriesType As Type = gridEntries.GetType()
        Dim pgRow As Object = gridEntriesType.GetMethod("get_Item").Invoke(gridEntries, New Object() {gridRowIndex})
        Dim pgRowType As System.Type = pgRow.GetType()

        Return CBool(pgRowType.GetProperty("Browsable").GetValue(pgRow, Nothing))
    End Function


End Class
