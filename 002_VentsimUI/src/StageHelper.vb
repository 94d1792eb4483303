Imports VentsimSimulation.frmHeatProfile
Imports VentsimData
Imports QualaTro
Imports VentsimSimulation
Imports VentsimObjects
Imports VentsimGraph
Imports VentsimSimulation.GraphControl
Imports VentsimSimulation.AddObservationalData
Imports VentsimUI.General
Imports VentsimObjects.Objects
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports CyreVan
Imports System.Drawing
Imports VentsimConnect
Imports VentsimSimulation.frmSensorGraph

''' <summary>
''' Utility class for functions that operate on stages of the model.
''' </summary>
Public Class StageHelper

    Private _currentStage As Integer
    ''' <summary>
    ''' Public field, so any caller can overwrite it and nothing checks its range.
    ''' </summary>
    Public previousStage As Integer
    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string, until something assigns it.
    ''' </summary>
    Public messageToBeShownLaterWithRelock As String

    Public Property currentStageModified As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Property currentStage As Integer
        Get
            Return 0
        End Get
        Set(ByVal value As Integer)
        End Set
    End Property

    ''' <summary>
    ''' When newName is left out, Nothing is passed, not an empty string.
    ''' </summary>
    Public Function Clear(ByVal index As Integer, Optional ByVal newName As String = Nothing) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Unlike AddShared, this takes no name, only the copyTracks flag.
    ''' </summary>
    Public Function AddUnique(ByVal copyTracks As Boolean) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Needs both copyTracks and a name; the name cannot be left out.
    ''' </summary>
    Public Function AddShared(ByVal copyTracks As Boolean, ByVal newName As String) As Boolean
        Return True
    End Function

    Public Function GetStageUse() As Integer()
        Return Nothing
    End Function

    Public Function Add() As Integer
        Return 0
    End Function

    Public Function GetNextEmptyStageIndex() As Integer
        Return 0
    End Function

    ''' <summary>
    ''' MoveUp and MoveDown take the same parameters: the row being moved and the follow flag.
    ''' </summary>
    Public Function MoveUp(ByVal rowMoving As Integer, ByVal follow As Boolean) As Boolean
        Return True
    End Function

    Public Function MoveDown(ByVal rowMoving As Integer, ByVal follow As Boolean) As Boolean
        Return True
    End Function

#Region "Delete Functions"

    Public Function Insert(ByVal stageToInsert As Integer, ByVal newName As String) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Passing stages ByRef lets this function replace the caller's list variable itself, not only
    ''' change the items in it.
    ''' </summary>
    Private Function DeletingStageRemovesTrack(ByVal stage As Integer, ByRef stages As List(Of Integer)) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Both arguments are ByRef, so this call can replace the caller's TypeTextItem variable as
    ''' well as its list of stages.
    ''' </summary>
    Private Function DeletingStageRemovesText(ByRef textItem As TypeTextItem, ByRef stages As List(Of Integer)) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same ByRef shape as the text variant, applied here to a ReferenceElement.
    ''' </summary>
    Private Function DeletingStageRemovesRefs(ByRef reference As ReferenceElement, ByRef stages As List(Of Integer)) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' stageList is ByRef, so the caller's variable may point at a different list once this
    ''' returns.
    ''' </summary>
    Public Function Delete(ByRef stageList As List(Of Integer)) As Boolean
        Return True
    End Function

#End Region

    Public Sub SetSettings()
    End Sub

End Class
