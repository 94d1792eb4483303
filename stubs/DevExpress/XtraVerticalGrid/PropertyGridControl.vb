' Stands in for DevExpress.XtraVerticalGrid.PropertyGridControl: a grid that edits the properties
' of SelectedObject, here a Windows Forms PropertyGrid. RetrieveFields builds the rows (a
' CategoryRow for each category holding an EditorRow for each property); rows and categories that
' are hidden are left out of what the grid shows, and a row's Expanded state is applied to it.
Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraVerticalGrid.Rows

Namespace DevExpress.XtraVerticalGrid

    Public Class PGridOptionsBehavior
        ''' <summary>
        ''' These behaviour options are only stored, because nothing in this stub reads them. In
        ''' DevExpress, they change how the grid lays out its header panel and text.
        ''' </summary>
        Public Property ResizeHeaderPanel As Boolean = True
        Public Property AlignTextToColumnWidths As DefaultBoolean = DefaultBoolean.Default
        Public Property AlignTextToRowWidths As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class PGridOptionsPrint
        ''' <summary>
        ''' These print options are only stored, because this stub has no printing. In DevExpress,
        ''' they apply when the grid is printed or exported.
        ''' </summary>
        Public Property AutoWidth As Boolean = True
        Public Property UsePrintStyles As Boolean
    End Class

    Public Class PropertyGridControl
        Inherits PropertyGrid
        Implements ISupportInitialize

        Private ReadOnly _rows As New VGridRows()
        Private ReadOnly _optionsBehavior As New PGridOptionsBehavior()
        Private ReadOnly _optionsPrint As New PGridOptionsPrint()
        ''' <summary>
        ''' This look-and-feel object is never applied to the grid here. In DevExpress, it sets the
        ''' control's skin and paint style.
        ''' </summary>
        Private ReadOnly _lookAndFeel As New UserLookAndFeel()
        Private _source As Object
        Private _updatingRows As Boolean

        Public Sub New()
            AddHandler _rows.CollectionChanged, Sub(s, e) OnRowsChanged()
        End Sub

        Public ReadOnly Property Rows As VGridRows
            Get
                Return _rows
            End Get
        End Property

        Public ReadOnly Property OptionsBehavior As PGridOptionsBehavior
            Get
                Return _optionsBehavior
            End Get
        End Property

        Public ReadOnly Property OptionsPrint As PGridOptionsPrint
            Get
                Return _optionsPrint
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return _lookAndFeel
            End Get
        End Property

        ''' <summary>The object whose properties the grid edits.</summary>
        Public Shadows Property SelectedObject As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value
                ShowSource()
            End Set
        End Property

        ''' <summary>Builds the rows for the properties of SelectedObject, replacing any rows.</summary>
        Public Sub RetrieveFields()
            _updatingRows = True
            Try
                _rows.Clear()
                If _source IsNot Nothing Then
                    Dim categories As New Dictionary(Of String, CategoryRow)
                    For Each field As PropertyDescriptor In TypeDescriptor.GetProperties(_source, BrowsableAttributes.Cast(Of Attribute)().ToArray())
                        Dim categoryName = If(String.IsNullOrEmpty(field.Category), CategoryAttribute.Default.Category, field.Category)
                        Dim category As CategoryRow = Nothing
                        If Not categories.TryGetValue(categoryName, category) Then
                            category = New CategoryRow(categoryName) With {.Grid = Me}
                            categories.Add(categoryName, category)
                            _rows.Add(category)
                        End If
                        category.ChildRows.Add(New EditorRow(field.Name) With {.Grid = Me})
                    Next
                End If
            Finally
                _updatingRows = False
            End Try
            ShowSource()
        End Sub

        ''' <summary>The category row at the index, in the order RetrieveFields made them, or Nothing.</summary>
        Public Function GetCategory(index As Integer) As PropertyCategoryBase
            Dim categories = _rows.OfType(Of PropertyCategoryBase)().ToList()
            If index < 0 OrElse index >= categories.Count Then Return Nothing
            Return categories(index)
        End Function

        ''' <summary>Hides a category row and the properties it holds; Nothing is ignored.</summary>
        Public Sub HideCategory(category As PropertyCategoryBase)
            If category IsNot Nothing Then category.Visible = False
        End Sub

        Friend Sub OnRowsChanged()
            If Not _updatingRows Then ShowSource()
        End Sub

        ''' <summary>Shows SelectedObject without the properties of hidden rows.</summary>
        Private Sub ShowSource()
            Dim hiddenCategories As New HashSet(Of String)
            Dim hiddenFields As New HashSet(Of String)
            For Each row In _rows
                CollectHidden(row, False, hiddenCategories, hiddenFields)
            Next
            If _source Is Nothing Then
                MyBase.SelectedObject = Nothing
            ElseIf hiddenCategories.Count = 0 AndAlso hiddenFields.Count = 0 Then
                MyBase.SelectedObject = _source
            Else
                MyBase.SelectedObject = New FilteredObject(_source, hiddenCategories, hiddenFields)
            End If
            ApplyExpandedRows(_rows)
        End Sub

        Private Sub ApplyExpandedRows(rows As VGridRows)
            For Each row In rows
                If row.ExpandedSet Then ApplyExpanded(row)
                ApplyExpandedRows(row.ChildRows)
            Next
        End Sub

        Private Shared Sub CollectHidden(row As BaseRow, parentHidden As Boolean, hiddenCategories As HashSet(Of String), hiddenFields As HashSet(Of String))
            Dim hidden = parentHidden OrElse Not row.Visible
            If TypeOf row Is PropertyCategoryBase Then
                If hidden Then hiddenCategories.Add(row.Name)
            ElseIf hidden Then
                hiddenFields.Add(row.Name)
            End If
            For Each child In row.ChildRows
                CollectHidden(child, hidden, hiddenCategories, hiddenFields)
            Next
        End Sub

        ''' <summary>Expands or collapses the grid item showing the row, when the grid shows it.</summary>
        Friend Sub ApplyExpanded(row As BaseRow)
            Dim root = RootGridItem()
            If root Is Nothing Then Return
            Dim wanted = If(TypeOf row Is PropertyCategoryBase, GridItemType.Category, GridItemType.Property)
            Dim item = FindGridItem(root, row.Name, wanted)
            If item IsNot Nothing AndAlso item.Expandable AndAlso item.Expanded <> row.Expanded Then
                item.Expanded = row.Expanded
            End If
        End Sub

        Private Function RootGridItem() As GridItem
            Dim item = SelectedGridItem
            While item IsNot Nothing AndAlso item.Parent IsNot Nothing
                item = item.Parent
            End While
            Return item
        End Function

        Private Shared Function FindGridItem(parent As GridItem, name As String, type As GridItemType) As GridItem
            For Each child As GridItem In parent.GridItems
                Dim childName = If(child.PropertyDescriptor IsNot Nothing, child.PropertyDescriptor.Name, child.Label)
                If child.GridItemType = type AndAlso childName = name Then Return child
                Dim found = FindGridItem(child, name, type)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub, so changes made between them take effect
        ''' at once. DevExpress controls put off layout and updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Presents an object's properties without those of hidden categories or rows.</summary>
        Private Class FilteredObject
            Implements ICustomTypeDescriptor

            Private ReadOnly _source As Object
            Private ReadOnly _hiddenCategories As HashSet(Of String)
            Private ReadOnly _hiddenFields As HashSet(Of String)

            Public Sub New(source As Object, hiddenCategories As HashSet(Of String), hiddenFields As HashSet(Of String))
                _source = source
                _hiddenCategories = hiddenCategories
                _hiddenFields = hiddenFields
            End Sub

            Private Function Filter(fields As PropertyDescriptorCollection) As PropertyDescriptorCollection
                Dim shown = fields.Cast(Of PropertyDescriptor)().Where(
                    Function(f) Not _hiddenFields.Contains(f.Name) AndAlso
                                Not _hiddenCategories.Contains(If(String.IsNullOrEmpty(f.Category), CategoryAttribute.Default.Category, f.Category)))
                Return New PropertyDescriptorCollection(shown.ToArray(), True)
            End Function

            Public Function GetProperties() As PropertyDescriptorCollection Implements ICustomTypeDescriptor.GetProperties
                Return Filter(TypeDescriptor.GetProperties(_source))
            End Function

            Public Function GetProperties(attributes() As Attribute) As PropertyDescriptorCollection Implements ICustomTypeDescriptor.GetProperties
                Return Filter(TypeDescriptor.GetProperties(_source, attributes))
            End Function

            ''' <summary>The source owns the properties; asked with no property, this view answers for itself.</summary>
            Public Function GetPropertyOwner(pd As PropertyDescriptor) As Object Implements ICustomTypeDescriptor.GetPropertyOwner
                If pd Is Nothing Then Return Me
                Return _source
            End Function

            Public Function GetAttributes() As AttributeCollection Implements ICustomTypeDescriptor.GetAttributes
                Return TypeDescriptor.GetAttributes(_source)
            End Function

            Public Function GetClassName() As String Implements ICustomTypeDescriptor.GetClassName
                Return TypeDescriptor.GetClassName(_source)
            End Function

            Public Function GetComponentName() As String Implements ICustomTypeDescriptor.GetComponentName
                Return TypeDescriptor.GetComponentName(_source)
            End Function

            Public Function GetConverter() As TypeConverter Implements ICustomTypeDescriptor.GetConverter
                Return TypeDescriptor.GetConverter(_source)
            End Function

            Public Function GetDefaultEvent() As EventDescriptor Implements ICustomTypeDescriptor.GetDefaultEvent
                Return TypeDescriptor.GetDefaultEvent(_source)
            End Function

            Public Function GetDefaultProperty() As PropertyDescriptor Implements ICustomTypeDescriptor.GetDefaultProperty
                Return TypeDescriptor.GetDefaultProperty(_source)
            End Function

            Public Function GetEditor(editorBaseType As Type) As Object Implements ICustomTypeDescriptor.GetEditor
                Return TypeDescriptor.GetEditor(_source, editorBaseType)
            End Function

            Public Function GetEvents() As EventDescriptorCollection Implements ICustomTypeDescriptor.GetEvents
                Return TypeDescriptor.GetEvents(_source)
            End Function

            Public Function GetEvents(attributes() As Attribute) As EventDescriptorCollection Implements ICustomTypeDescriptor.GetEvents
                Return TypeDescriptor.GetEvents(_source, attributes)
            End Function
        End Class
    End Class

End Namespace
