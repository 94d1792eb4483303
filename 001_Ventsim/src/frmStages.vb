' Defines a Windows form for working with stage layers. A nested StageDefinition holds a stage's
' name, description, start and end values, simulation switches, and identifier. A nested StageTag
' pairs an identifier with a description. StageDefinition can both test a StageLayer for changes
' and write changes back to it. Both operations use only the name and description, so the other
' fields never decide whether a stage counts as changed.
Imports VentsimObjects

Public Class frmStages
    Public changesMade As Boolean

    Public Class StageDefinition
        Public name, description As String
        Public startDates, endDates As Single
        Public simAir, simHeat As Boolean
        Public simWB, simDB, simYear As Single
        Public guid As Guid

        ''' <summary>
        ''' Checks the name first and returns False on the first field that differs. For example, a
        ''' layer renamed from "A" to "B" fails without the description being looked at. The dates,
        ''' simulation flags and guid are ignored, so definitions differing only in those compare as
        ''' equal.
        ''' </summary>
        Public Function IsEqual(ByRef stage As StageLayer) As Boolean
            If stage.name <> name Then
                Return False
            End If
            If stage.description <> description Then
                Return False
            End If

            Return True
        End Function
        ''' <summary>
        ''' Copies exactly the two fields that IsEqual compares. Calling IsEqual on the same layer
        ''' directly afterwards therefore finds no difference. Any other field edited in the
        ''' definition is never pushed to the layer.
        ''' </summary>
        Public Sub Update(ByRef stage As StageLayer)
            stage.name = name
            stage.description = description
        End Sub

    End Class
    Public Class StageTag
        Public guid As Guid
        Public description As String
    End Class

    Private _changedByUser As Boolean = False
    Private _reloadingGrid As Boolean = False

    Private Sub frmStages_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Function AskSaveChanges() As MsgBoxResult
        Return Nothing
    End Function

    Private Function AskConfirmChanges() As MsgBoxResult
        Return Nothing
    End Function

    Private Sub LoadStages(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
    End Sub

    Private Function CreateDefinitionList() As List(Of StageDefinition)
        Return Nothing
    End Function

    Private Sub Datagrid_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
    End Sub

    Private Sub DataGrid_CurrentRowChanged(sender As Object, e As EventArgs)
    End Sub

    Public Function SetBit(ByVal original As Integer, ByVal bitNumber As Integer, ByVal bitValue As Integer) As Integer
        Return 0
    End Function

    Private Sub DataGrid_Clicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
    End Sub

    Private Sub ReloadGrid()
    End Sub

    Private Sub SelectActiveStage()
    End Sub

    Private Sub SaveDescription()
    End Sub

    Private Function TryMoveStage(ByVal dir As Integer, ByRef stageNumbers As List(Of Integer)) As Boolean
        Return True
    End Function

    Private Sub ApplyStages()
    End Sub

    Private Sub UpdateMenus()
    End Sub

    Private Sub frmStages_InsertStage(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub frmStages_CopyStage(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub frmStages_MoveStageDown(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub frmStages_MoveStageUp(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub DeleteStageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub MergeStagesTogetherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
