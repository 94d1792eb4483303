' typeStages manages numbered stages: a current stage with a modified marker, a previous stage,
' and operations to add, insert, clear, move and delete stages. The three private correct helpers
' each take a List(Of Integer) by reference, paired with a stage number, a TypeTextItem or a
' ReferenceElement. The public operations return fixed results: True, 0 or Nothing.
Imports QualaTro

Public Class typeStages
    ''' <summary>
    ''' currentStage never reads this field; its getter returns 0.
    ''' </summary>
    Private _stage As Integer

    ''' <summary>
    ''' Reads give True whatever was assigned, because the setter stores nothing.
    ''' </summary>
    Public Property currentStageModified() As Boolean
        Set(value As Boolean)
        End Set
        Get
            Return True
        End Get
    End Property


    Public Property currentStage() As Integer
        Set(value As Integer)
        End Set
        Get
            Return 0
        End Get

    End Property

    Private Function increment(a As Integer, b As Integer, c As Integer) As Integer
        Return 0
    End Function

    Public previousStage As Integer

    Public Sub New()

    End Sub

    ''' <summary>
    ''' newName is optional and defaults to Nothing.
    ''' </summary>
    Public Function Clear(index As Integer, Optional ByVal newName As String = Nothing) As Boolean
        Return True
    End Function

    Public Function AddUnique() As Boolean
        Return True
    End Function

    Public Function AddShared() As Boolean
        Return True
    End Function

    Public Function GetStageUse() As Integer()
        Return Nothing
    End Function

    Public Function Add() As Integer
        Return 0
    End Function

    Public Function GetNextEmptyStage() As Integer
        Return 0
    End Function


    ''' <summary>
    ''' MoveUp and MoveDown both take the row being moved and a follow flag, and both return True.
    ''' </summary>
    Public Function MoveUp(rowMoving As Integer, follow As Boolean) As Boolean
        Return True
    End Function

    Public Function MoveDown(rowMoving As Integer, follow As Boolean) As Boolean
        Return True
    End Function

    Public Function Insert(stageToInsert As Integer, newName As String) As Boolean
        Return True
    End Function

    Private Function correctActiveStages(a As Integer, ByRef b As List(Of Integer)) As Boolean
        Return True
    End Function

    Private Function correctStageNames(ByRef a As TypeTextItem, ByRef b As List(Of Integer)) As Boolean
        Return True
    End Function

    Private Function correctResidenceStages(ByRef a As ReferenceElement, ByRef b As List(Of Integer)) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' stageList is ByRef, so the caller's list reference itself may be replaced.
    ''' </summary>
    Public Function Delete(ByRef stageList As List(Of Integer)) As Boolean
        Return True
    End Function

    Public Sub SetSettings()

    End Sub

End Class
