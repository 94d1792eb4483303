Public Class dlgSurveyDiff
    Public airflow As Single
    Public pressure As Single
    Public length As Single
    Public area As Single
    Public perimeter As Single
    Public AtkinsonFrictionFactor As Single
    Public Roughness As Single
    Public resistanceLinear As Single
    Public resistanceFixed As Single
    Public airwayNumbers As Integer
    Private firstByte As Boolean
    Public perimeterFlag As Boolean  'if perimeter already defined then ask the user to calulate the area and let the perimeter fixed
    Public areaFlag As Boolean     'if area has not been defined, get the user to provide an area
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click


        'check to see if the user has ented in enough information
        Try
            If optFixedR.Checked Then
                ' Empty or non-numeric text is reported and the dialog stays open. Only the
                ' fixed value is read; the linear values keep what they held before.
                If Not Single.TryParse(txtFixed.Text, Me.resistanceFixed) Then
                    System.Windows.Forms.MessageBox.Show("Please enter a numeric value for the fixed resistance.")
                    Me.DialogResult = System.Windows.Forms.DialogResult.None
                    Exit Sub
                End If

            Else
                If Not (Single.TryParse(txtAirflow.Text, Me.airflow) AndAlso _
                        Single.TryParse(txtLength.Text, Me.length) AndAlso _
                        Single.TryParse(txtPressure.Text, Me.pressure) AndAlso _
                        Single.TryParse(txtResistanceLinear.Text, Me.resistanceLinear)) Then
                    System.Windows.Forms.MessageBox.Show("Please enter numeric values for airflow, length, pressure and linear resistance.")
                    Me.DialogResult = System.Windows.Forms.DialogResult.None
                    Exit Sub
                End If

            End If
        Catch ex As System.Exception

        End Try


    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        Me.Close()

    End Sub

    Private Sub optFixedR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFixedR.CheckedChanged
        ' Each handler sets the other button, which raises that button's event only when its state
        ' really changes, so the pair settles after one round.
        optLinearR.Checked = Not (optFixedR.Checked)

        ' This runs on check and on uncheck, so switching either way zeroes the linear fields.
        txtAirflow.Text = "0"
        txtLength.Text = "0"
        txtPressure.Text = "0"
        txtResistanceLinear.Text = "0"

        txtFixed.Enabled = optFixedR.Checked
    End Sub

    Private Sub optLinearR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLinearR.CheckedChanged
        optFixedR.Checked = Not (optLinearR.Checked)


        txtFixed.Text = "0"

    End Sub

    Private Sub dlgSurveyDiff_Load() Handles Me.Load

        Me.areaFlag = True
        Me.perimeterFlag = True
    End Sub
End Class
