' Holds a named, sortable list of integer items with three flags and a GUID, and converts it to
' and from one tab-separated line. ToFileString writes index, name, sort, a flag sum and the items
' joined by Chr(8), and FromFileString reads the same layout back but ignores the index field.
' Clone round-trips through these two methods, so only fields in that line reach the copy. The
' copy keeps the fresh GUID from the parameterless constructor rather than this object's GUID.
Imports System.Collections.Generic
Imports System.Guid
Imports System.Linq

Public Class FavouriteType
    Private _guidID As Guid
    Private _name As String
    Private _sort As Single
    Private _itemList As List(Of Integer)
    Private isText As Boolean
    Private isColor As Boolean
    Private isSpecificallyVisible As Boolean
    Public Sub New()
        ' Only the parameterless constructor creates a new GUID; the named constructor sets
        ' Guid.Empty instead.
        Me._guidID = Guid.NewGuid
        _name = memDefaultFavourite
        _sort = 0
        _itemList = New List(Of Integer)
        isText = True : isColor = False
        isSpecificallyVisible = False
    End Sub
    Public ReadOnly Property this As FavouriteType
        Get
            Return Me
        End Get
    End Property
    Public ReadOnly Property GuidID As Guid
        Get
            Return Me._guidID
        End Get
    End Property
    Public Sub New(nameString As String, items As Integer())
        Name = nameString
        _itemList = New List(Of Integer)
        ' AddRange copies the array's values into the new list, so later changes to the array do
        ' not reach it.
        _itemList.AddRange(items)
        Me._guidID = Guid.Empty
        _sort = 0
        isText = True : isColor = False
        isSpecificallyVisible = False
    End Sub
    Public Function Clone() As FavouriteType
        ' Sort is passed as the index field, which FromFileString discards, so its conversion to
        ' Integer has no effect on the clone.
        Dim outputString As String = Me.ToFileString(Me.Sort)
        Dim clonedObject As New FavouriteType
        clonedObject.FromFileString(outputString)
        Return clonedObject
    End Function
    Public Overrides Function ToString() As String
        Return Name
    End Function
    Public Sub Clear()
        ' Sort, flags and GUID are kept, so a cleared favourite still serialises with its old
        ' flags.
        _itemList.Clear()
        Name = ""
    End Sub
    Public Property Name As String
        Get
            Return _name
        End Get
        Set(value As String)
            _name = value
        End Set
    End Property
    Public Property Sort As Single
        Get
            Return _sort
        End Get
        Set(value As Single)
            _sort = value
        End Set
    End Property
    ''' <summary>
    ''' The getter returns the live list and the setter stores the caller's list itself, so edits
    ''' through either side are shared.
    ''' </summary>
    Public Property ItemList As List(Of Integer)
        Get
            Return _itemList
        End Get
        Set(value As List(Of Integer))
            _itemList = value
        End Set
    End Property
    Public Property TextType As Boolean
        Get
            Return isText
        End Get
        Set(value As Boolean)
            isText = value
        End Set
    End Property
    Public Property ColorType As Boolean
        Get
            Return isColor
        End Get
        Set(value As Boolean)
            isColor = value
        End Set
    End Property
    Public Property SpecificallyVisible As Boolean
        Get
            Return isSpecificallyVisible
        End Get
        Set(value As Boolean)
            isSpecificallyVisible = value
        End Set
    End Property
    Public Function ToFileString(index As Integer) As String
        Dim boolVal As Integer = 0
        ' Each set flag adds its constant, and FromFileString tests each one back with And, so the
        ' round trip depends on the three constants not sharing bits.
        If isText Then boolVal += favoriteDataType
        If isColor Then boolVal += favoriteColorType
        If isSpecificallyVisible Then boolVal += favoriteAssociationType
        ' For index 3, name "A", sort 1.5, text only and items {4,7}, this gives 3, A, 1.5,
        ' favoriteDataType and "4" Chr(8) "7", with tabs between them.
        Dim outputString As String = index & Chr(9) & _name & vbTab & _sort & vbTab & boolVal & vbTab
        'Add items
        For Each item In _itemList
            outputString &= item & Chr(8)
        Next
        Dim ret As String = outputString
        ' Drops the trailing Chr(8); an empty list leaves the items field empty after the last
        ' tab.
        If _itemList.Count > 0 Then ret = outputString.Remove(outputString.Length - 1)
        Return ret
    End Function
    Public Sub FromFileString(fileString As String)
        'index vbTab name vbTab sort vbTab flags vbTab items
        Dim output As String() = fileString.Split(Chr(9))

        ' Field 0 holds the index and is skipped; a line with fewer than five fields throws
        ' IndexOutOfRangeException.
        _name = output(1)
        ' Implicit conversions from String throw InvalidCastException on non-numeric text.
        _sort = output(2)
        Dim boolVal As Integer = output(3)
        isText = (boolVal And favoriteDataType) <> 0
        isColor = (boolVal And favoriteColorType) <> 0
        isSpecificallyVisible = (boolVal And favoriteAssociationType) <> 0
        Dim items As String() = output(4).Split(Chr(8))
        _itemList = New List(Of Integer)
        For Each item In items
            ' Skipping empty entries lets an empty items field yield an empty list rather than a
            ' conversion error.
            If item = "" Then Continue For
            _itemList.Add(CType(item, Integer))
        Next
    End Sub
End Class
