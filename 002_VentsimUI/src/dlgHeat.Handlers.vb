' Holds event handlers and value getters for the dlgHeat form. Every Sub body here is empty, so a
' click, focus, text-change, draw or deactivate event changes no state. Every Function returns a
' fixed value instead of reading the form's controls. No state is shared between the members, and
' no call order is required.
Imports System.Drawing.Text
Imports System.Windows.Forms.DataVisualization.Charting

Imports DevExpress.Charts.Model
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraGrid.Views.Base


Partial Public Class dlgHeat
    Inherits System.Windows.Forms.Form

#Region "Form Cursor"
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
#End Region


    Private Sub comboBox_DrawItem(sender As Object, e As DrawItemEventArgs)

    End Sub

    Private Sub tabsDuctConstruction_SelectedPageChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnSetDuctSlopes_Click(sender As Object, e As EventArgs)
    End Sub

    Private Function getOldSystemPoint() As point3F
        Return Nothing
    End Function

    ''' <summary>
    ''' Drawing.PointF is a structure, so Return Nothing gives a point with X = 0 and Y = 0, not a
    ''' null reference.
    ''' </summary>
    Private Function getOldSystemDisplacement() As Drawing.PointF
        Return Nothing

    End Function


    Private Sub btnSlopesImport_Click(sender As Object, e As EventArgs)

    End Sub

    Private Function getPlant() As point3F
        Return Nothing
    End Function

    ''' <summary>
    ''' As with the other PointF getters, the caller receives (0, 0).
    ''' </summary>
    Private Function getPlantOffset() As Drawing.PointF
        Return Nothing

    End Function

    Private Function getSitePoint() As point3F
        Return Nothing
    End Function

    Private Sub refreshDisplay()
    End Sub

    Public Sub ShowProperties()
    End Sub

    Public Sub ShowCoolingPowers()
    End Sub

    Private Sub btnGeographicLocation_Click(sender As Object, e As EventArgs)
    End Sub

    Private Function getAmbientAir() As QualaTro.TypeAirPyschro
        Return Nothing
    End Function

    Private Function getOutputAir() As QualaTro.TypeAirPyschro
        Return Nothing
    End Function

    Private Function getSiteOffset() As Drawing.PointF
        Return Nothing
    End Function

    Private Sub updateElectricEquipment()
    End Sub

    Private Sub btnSetElectricEquipmentHeatLoss_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs)
    End Sub

#Region "Equipment Editing"


    Public Function getElectricPower() As point3F
        Return Nothing
    End Function

    ''' <summary>
    ''' Callers get Nothing here, not an empty list, so Count or indexing on the result needs a
    ''' Nothing check first.
    ''' </summary>
    Private Function getElectricPercents() As List(Of Single)
        Return Nothing
    End Function


#End Region

    Private Sub dlgHeat_Deactivate(sender As Object, e As EventArgs)


    End Sub

#Region "Helper functions for text fields keystroke verification"
    Private Sub textBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub textBox_GotFocus(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub textBox_lostFocus(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' ByRef lets the body reassign the caller's TextBox variable itself; with the empty body the
    ''' caller's reference stays unchanged.
    ''' </summary>
    Private Sub setupTextBox(ByRef box As System.Windows.Forms.TextBox)
    End Sub

    Private Sub resetTextBox(ByRef box As System.Windows.Forms.TextBox)
    End Sub

#End Region



    ''' <summary>
    ''' Returns True for any index, including negative or out-of-range values, because the index is
    ''' never read.
    ''' </summary>
    Public Function getDuctLengthAndResistance(index As Integer) As Boolean

        Return True
    End Function
End Class
