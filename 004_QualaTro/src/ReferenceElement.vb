''' <summary>
''' Addresses an element by layer, type and index through ReferenceIndex, and stores each
''' ReferenceElement's stage membership as a 64-bit mask where stage n is bit n-1, changed by
''' SetStage through SetBit. IsInStage treats stage 0 as matching every element. GetAllStages and
''' SetAllStages both expand the mask into 64 entries: all 1 when the mask is zero, otherwise
''' STAGE_COMPLETE or STAGE_INCOMPLETE per stage. SetAllStages writes into the caller's array and
''' leaves the mask unchanged. Clone copies Len(Me) bytes with Utilities.MemCpy, then passes the
''' earlier stage array to the clone's SetAllStages.
''' </summary>
Public Structure ReferenceIndex
    Public LayerIndex As Integer
    Public ElementType As ReferenceElementType
    Public ElementIndex As Integer
    Public Sub New(_layerIndex As Integer, _elementType As ReferenceElementType, _elementIndex As Integer)
        LayerIndex = _layerIndex
        ElementType = _elementType
        ElementIndex = _elementIndex
    End Sub
End Structure
Public Class ReferenceElement
    Public Hidden As Boolean
    Private _stage As Long
    Private _layer As Integer
    Public FlaggedForDeletion As Boolean
    ''' <summary>
    ''' The element's number within its type on the layer.
    ''' </summary>
    Public Index As Integer
    Public Sub ClearStage()
        _stage = 0
    End Sub
    Public ReadOnly Property Stage As Long
        Get
            Return _stage
        End Get
    End Property
    Public ReadOnly Property StageBackwardsCompatible As Integer
        Get
            Return _stage
        End Get
    End Property
    Public Function IsInStage(stageIndex As Integer) As Boolean
        Return (stageIndex = 0) OrElse Utilities.IsInStage(_stage, stageIndex)
    End Function
    Public Sub SetStage(stageNumber As Integer, include As Boolean)
        _stage = SetBit(_stage, include, stageNumber - 1)
    End Sub
    Public Sub SetAllStages(ByRef result() As Integer)
        For i = 0 To 63
            result(i) = If(_stage = 0, 1, If(IsInStage(i + 1), [Global].STAGE_COMPLETE, [Global].STAGE_INCOMPLETE))
        Next
    End Sub
    Public Function GetAllStages() As Integer()
        Dim results(63) As Integer
        For i = 0 To 63
            results(i) = If(_stage = 0, 1, If(IsInStage(i + 1), [Global].STAGE_COMPLETE, [Global].STAGE_INCOMPLETE))
        Next
        Return results
    End Function
    Public Function GetStageBits() As Long
        Return _stage
    End Function
    Public Sub SetStageBits(bits As Long)
        _stage = bits
    End Sub

    Public Property Selected As Boolean
    Public Property LayerP As Integer
    Public Property LayerS As Integer
    Public Function Clone() As ReferenceElement
        Dim clonedObject As New ReferenceElement
        'Copies all values without changing pointer.
        Dim oldStage() As Integer = GetAllStages()
        Utilities.MemCpy(Me, clonedObject, Len(Me))
        clonedObject.SetAllStages(oldStage)
        Return clonedObject
    End Function
End Class
