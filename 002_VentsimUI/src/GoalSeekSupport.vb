Imports DevExpress.XtraGrid.Columns

Namespace Global.VentsimObjects

    ''' <summary>
    ''' The adjuster combinations a multi-target goal seek tries, each with its status.
    ''' </summary>
    Public Class MultiGoalSeekData
        Public Property AdjusterCombinations As New List(Of AdjusterCombination)
    End Class

    ''' <summary>
    ''' One combination of adjusters and how it fared ("Best" for the chosen one).
    ''' </summary>
    Public Class AdjusterCombination
        Public Property Adjusters As String
        Public Property Status As String
    End Class

End Namespace

Partial Public Class ShowGoalSeekMatrix

    ''' <summary>
    ''' Makes the matrix columns; each is shown, as the column indices of the matrix count shown columns.
    ''' </summary>
    Private NotInheritable Class Application
        Public Shared Function CreateColumn(caption As String, fieldName As String, width As Integer) As GridColumn
            Return New GridColumn() With {.Caption = caption, .FieldName = fieldName, .Name = fieldName, .Width = width, .Visible = True}
        End Function
    End Class

    ''' <summary>
    ''' The colour of a scaled value cell: green for a gain, red for a loss, deeper as the value nears 1 either way.
    ''' </summary>
    Private Function GetColorForValue(value As Double) As Color
        Dim depth As Integer = CInt(155 * Math.Min(1.0, Math.Abs(value)))
        If value >= 0 Then
            Return Color.FromArgb(255 - depth, 255, 255 - depth)
        End If
        Return Color.FromArgb(255, 255 - depth, 255 - depth)
    End Function

End Class
