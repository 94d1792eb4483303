' Dialog form that exposes airflow, pressure, geometry, friction and resistance values as public
' fields and lets the user choose between linear and fixed resistance entry. The option handlers
' enable only the text box for the checked choice.
#Region " Option Definitions "

Option Strict On
Option Explicit On
Option Infer On

#End Region

Imports System.Windows.Forms

Public Class frmSurveyDiff
    Public airflow As Single
    Public pressure As Single
    Public length As Single
    Public area As Single
    Public perimeter As Single
    Public frictionFactor As Single
    Public resistanceLinear As Single
    Public resistanceFixed As Single
    Public airwayNumbers As Integer
    Private loadingForm As Boolean
    Public perimeterFlag As Boolean
    Public areaFlag As Boolean

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult on a form shown with ShowDialog closes it and returns this value to
        ' the caller.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub optLinearR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLinearR.CheckedChanged
        ' CheckedChanged fires for both the button being checked and the one being unchecked, so
        ' this guard acts only on the newly checked one; optFixK is disabled either way.
        If optLinearR.Checked Then
            txtResistanceLinear.Enabled = True
            txtFixed.Enabled = False
            optFixK.Enabled = False
        End If
    End Sub

    Private Sub optFixedR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFixedR.CheckedChanged
        If optFixedR.Checked Then
            txtResistanceLinear.Enabled = False
            txtFixed.Enabled = True
            optFixK.Enabled = False
        End If
    End Sub

    Private Sub setLayout()
    End Sub

End Class
