Imports System.Drawing
Imports Xunit
Imports VentsimUI

Namespace UI.DevExpressDialogs
    ''' <summary>The defined-fan explorer.</summary>
    Public Class DefinedFanTests

        ''' <summary>
        ''' The explorer is built for the "UK" region, so the region picker is expected hidden and
        ''' the specify-fan label shown.
        ''' </summary>
        <Fact>
        Public Sub ExplorerTakesItsRegionAndShowsNamedModelsBold()
            Using form As New AddDefinedMibeviaFan("UK")
                form.Show()
                Assert.Equal("Fan Library Explorer", form.Text)
                Assert.False(form.cmbRegion.Visible)
                Assert.True(form.lblSpecifyFan.Visible)
                ' A Model column must exist before nodes are appended. A model given as a name
                ' ("Aquila") is then expected bold, and one given only as a size ("710") in the
                ' regular font.
                form.TreeList.Columns.Add(New DevExpress.XtraTreeList.Columns.TreeListColumn With {.FieldName = "Model"})
                Dim named = form.TreeList.AppendNode(New Object() {"Aquila"}, Nothing)
                Dim sized = form.TreeList.AppendNode(New Object() {"710"}, Nothing)
                Assert.True(named.NodeFont.Bold)
                Assert.False(sized.NodeFont.Bold)
            End Using
        End Sub

    End Class
End Namespace
