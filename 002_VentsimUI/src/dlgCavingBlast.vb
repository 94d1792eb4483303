' Computes cylindrical and elliptical cave volumes from the dialog's input controls and sets up a
' transparent chart. Both volume functions read control values at call time and take the height
' from a text box by implicit conversion, so non-numeric text there makes them throw.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class dlgCavingBlast
    Public editselection As Integer
    Dim oState As Object
    Dim dPfallenrockheight As Double
    Dim dPcavediameter As Double
    Dim dPcaveheight As Double
    Dim bPLetSealsFail As Boolean
    Private dPMuckPileHeightVal As Double
    Private dPMuckPileResistance As Double
    Private dPGroupVertical As Double

    Dim dPtimestepval As Double
    Dim dPextratime As Double
    Dim dPcavelength As Double
    Dim dPcavewidth As Double
    Dim dPminimumheight As Double
    Dim dPEditSelection As Integer

    Private lstSelection As List(Of Integer)

    Private Sub FieldVal(sender As Object, e As EventArgs)
        Dim sender1 As NumericUpDown = CType(sender, NumericUpDown)
    End Sub
    Private Function CaveVol() As Decimal
        Dim dCAVEDIAMETER As Decimal
        dCAVEDIAMETER = CDec(nmDiameter.Value)
        ' Cylinder volume with pi as 3.1416, rounded to two places: diameter 4 and height 10 give
        ' 3.1416 × 4 × 10 = 125.66.
        Return Math.Round((3.1416 * ((dCAVEDIAMETER / 2) ^ 2) * (txtCaveHeight.Text)), 2)
    End Function

    Private Function EllipticVol() As Decimal
        ' Length and width act as full axes, so 0.25 × pi halves each: 4, 2 and height 10 give
        ' 62.83.
        Return Math.Round((nmLength.Value * nmWidth.Value * txtCaveHeight.Text * 0.25 * 3.1416), 2)
    End Function

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AirBlastGraph.BackColor = Color.FromArgb(0, 255, 255, 255)
        ' Alpha 0 makes the chart and its first area fully transparent; index 0 needs at least one
        ' area to exist.
        CType(AirBlastGraph.ChartAreas(0), ChartArea).BackColor = Color.FromArgb(0, 255, 255, 255)
    End Sub

    Private Sub nmhighestelevationNow_ValueChanged(sender As Object, e As EventArgs)

    End Sub
    Private Sub btncopy_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub nmHighestElevation_Enter(sender As Object, e As EventArgs)
    End Sub
    Private Sub nmlowestelevation_enter(sender As Object, e As EventArgs)
    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub SetInputRanges()

    End Sub
    Private Sub btnvoidhelp_click(sender As Object, e As EventArgs) Handles btnVoidSpaceHelp.Click
        ' Modal, so this handler waits until the help form closes.
        frmVoidSpaceHelp.ShowDialog()
    End Sub
    Private Sub dlgcavingblast_closing(sender As Object, e As FormClosingEventArgs)

    End Sub
End Class
