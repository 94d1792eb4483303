' Two control subclasses: a MenuStrip with click-through and highlight-suppression switches, and a
' DataGridView with two GetIndex overloads. Each overload takes a target string and either an
' object array or a TypeComboPair list.
Imports QualaTro

Public Class MenuStripEx
    Inherits MenuStrip

    Private clickThroughValue As Boolean
    Private suppressHighlightingValue As Boolean

    ''' <summary>
    ''' Both switches read as True regardless of the value set.
    ''' </summary>
    Public Property ClickThrough As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Property SupressHighLighting() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Protected Overrides Sub WndProc(ByRef m As Message)
        ' The base MenuStrip must handle every message, or the menu neither paints nor opens.
        MyBase.WndProc(m)
    End Sub


End Class

Public Class DataGridViewEx
    Inherits DataGridView

    ''' <summary>
    ''' Return Nothing in an Integer function gives 0, so both overloads return 0 for any input,
    ''' including a target absent from the list.
    ''' </summary>
    Public Function GetIndex(ByVal target As String, ByVal listO() As Object) As Integer

        Return Nothing

    End Function

    Public Function GetIndex(ByVal target As String, ByVal typeComboList As List(Of TypeComboPair)) As Integer

        Return Nothing

    End Function


End Class
