Imports System.Drawing
Imports Xunit
Imports VentsimUI

Namespace UI
    ''' <summary>The grid column whose cells show text and an image.</summary>
    Public Class TextAndImageColumnTests

        ' An image set on the column can be taken off again.
        <Fact>
        Public Sub ImageCanBeCleared()
            Using img As New Bitmap(4, 4), col As New TextAndImageColumn
                col.Image = img
                col.Image = Nothing
                Assert.Null(col.Image)
            End Using
        End Sub

    End Class
End Namespace
