Imports Xunit
Imports VentsimUI

Namespace UI.DevExpressDialogs
    ''' <summary>The diesel fleet editor.</summary>
    Public Class FleetEditorTests

        <Fact>
        Public Sub EditorOpensForAFleetIdNoFleetHas()
            ' No fleet with ID 3 exists here, so the form must still open and become visible while
            ' its Fleet stays Nothing.
            Using form As New FleetEditor(3)
                form.Show()
                Assert.True(form.Visible)
                Assert.Null(form.Fleet)
            End Using
        End Sub

    End Class
End Namespace
