''' <summary>
''' A dialog form that exposes survey inputs as public fields for later dialogs, and switches which
''' input controls are visible through four option-button handlers. optFixK and OptPQ swap the
''' fixed-resistance inputs for the linear-resistance inputs. optFixedR and optLinearR hide or show
''' the friction, Darcy-Weisbach, roughness and length inputs. Each handler acts only when its own
''' button becomes checked, so a hidden set reappears only through its partner's handler.
''' </summary>
Public Class dlgSurveyBaro
    'These are passed to the next dialogs as public variables.
    Public airflow As Single
    Public pressureUpper As Single
    Public pressureLower As Single
    Public length As Single
    Public area As Single
    Public perimeter As Single
    Public AtkinsonFrictionFactor As Single
    Public Roughness As Single
    Public resistanceLinear As Single
    Public resistanceFixed As Single
    Public DBLow As Single
    Public DBHigh As Single
    Public WBLow As Single
    Public WBHigh As Single
    Public RHHigh As Single
    Public RHLow As Single
    Public elevationHigh As Single
    Public elevationLow As Single
    Public airwayNumbers As Integer
    Public pressureChange As Single
    Public loading As Boolean            'this is for a dirty flag
    Public perimeterFlag As Boolean
    Public areaFlag As Boolean

    Private Sub optFixK_CheckedChanged(sender As Object, e As EventArgs) Handles optFixK.CheckedChanged
        ' Select Case True runs the first Case whose expression is True. With one Case, the
        ' unchecking event also reaches this handler but changes nothing.
        Select Case True
            Case optFixK.Checked
                lblFixed.Visible = True
                txtFixed.Visible = True
                ' These six visibility settings mirror OptPQ's handler exactly, so a control added
                ' to one list must be added to the other to keep the two modes consistent.
                txtResistanceLinear.Visible = False
                LblResLinear.Visible = False
                lblUnitFixed.Visible = True
                lblUnitLinear.Visible = False
        End Select
    End Sub

    Private Sub OptPQ_CheckedChanged(sender As Object, e As EventArgs) Handles OptPQ.CheckedChanged
        Select Case True
            Case OptPQ.Checked
                lblFixed.Visible = False
                txtFixed.Visible = False
                txtResistanceLinear.Visible = True
                LblResLinear.Visible = True
                lblUnitFixed.Visible = False
                lblUnitLinear.Visible = True
        End Select
    End Sub

    Private Sub optFixedR_CheckedChanged(sender As Object, e As EventArgs) Handles optFixedR.CheckedChanged
        Select Case True
            Case optFixedR.Checked
                ' The controls hidden here are the same ten that optLinearR's handler shows again.
                ' Keep both lists matched or a control stays hidden after switching back.
                txtFriction.Visible = False
                lblFriction.Visible = False
                lblUnitFriction.Visible = False
                txtDarcyWeisbach.Visible = False
                lblUnitDarcyWeisbach.Visible = False
                txtRoughness.Visible = False
                lblUnitRoughness.Visible = False
                txtLength.Visible = False
                LblLength.Visible = False
                lblUnitLength.Visible = False
        End Select

    End Sub

    Private Sub optLinearR_CheckedChanged(sender As Object, e As EventArgs) Handles optLinearR.CheckedChanged
        Select Case True


            Case optLinearR.Checked
                ' The show order does not matter. The list only has to cover everything
                ' optFixedR's handler hid.
                txtFriction.Visible = True
                lblFriction.Visible = True
                lblUnitFriction.Visible = True
                txtDarcyWeisbach.Visible = True
                lblUnitDarcyWeisbach.Visible = True
                txtLength.Visible = True
                LblLength.Visible = True
                lblUnitLength.Visible = True
                txtRoughness.Visible = True
                lblUnitRoughness.Visible = True
        End Select
    End Sub

End Class
