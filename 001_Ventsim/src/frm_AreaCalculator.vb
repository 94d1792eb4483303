Public Class frm_AreaCalculator

    Public AverageWidthVal As Single
    Public AverageHeightVal As Single
    Public TotalSubtractionsVal As Single
    Public TotalAreaVal As Single

    Public SavedWidth1 As Single
    Public SavedWidth2 As Single
    Public SavedWidth3 As Single

    Public SavedHeight1 As Single
    Public SavedHeight2 As Single
    Public SavedHeight3 As Single

    Public IsMetric As Boolean
    Public SetUnitsFromLoad As Boolean

    Dim connString As String

    ' 'ConnStringVal' will send the information to be stored in the DB file associated with the model
    Public Sub New(ByVal ConnStringVal As String)

        ' This call is required by the designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.
        'The UnitsSetting combobox will dictate whether the area calculator is initially in metric or imperial
        connString = ConnStringVal
        ' The order of these Add calls fixes the mapping: index 0 is Imperial and index 1 is
        ' Metric.
        UnitsSetting.Items.Add("Imperial")
        UnitsSetting.Items.Add("Metric")

        ' Attached before SelectedIndex is set below, so that assignment already raises
        ' SelectedIndexChanged during loading.
        AddHandler UnitsSetting.SelectedIndexChanged, AddressOf FunctionUnitsSetting_SelectedIndexChanged
        AddHandler Me.Closing, AddressOf FunctionAreaCalculator_Closing
        AddHandler Me.btnCancel.Click, AddressOf FunctionbtnCancel_Click

        ' Avoid the default value to be calculated based on the default selected unit
        SetUnitsFromLoad = True
        IsMetric = True

        ' No code sets the Saved fields before this point, so every box starts from their default
        ' 0, shown as "0".
        Height1.Text = SavedHeight1
        Width1.Text = SavedWidth1
        Height2.Text = SavedHeight2
        Width2.Text = SavedWidth2
        Height3.Text = SavedHeight3
        Width3.Text = SavedWidth3
        UnitsSetting.SelectedIndex = 0

        ' Cleared only after the load-time selection change has run; the calculation then happens
        ' once, here.
        SetUnitsFromLoad = False
        UpdateCalculatedValues()
    End Sub


    Private Sub FunctionUnitsSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        'On changing the units settings
    End Sub


    'Convert all the textbox values as per changed Unit 
    'Label of each textbox and units field shall be updated as per selected units
    Public Sub RelabelUnits()
        ' Saved values are kept in imperial units: the metric display converts each one, and the
        ' imperial display shows it unchanged.
        If IsMetric Then
            Height1.Text = (UnitConversion.ConvertImperialToMetric(SavedHeight1)).ToString()
            Width1.Text = (UnitConversion.ConvertImperialToMetric(SavedWidth1)).ToString()
            Height2.Text = (UnitConversion.ConvertImperialToMetric(SavedHeight2)).ToString()
            Width2.Text = (UnitConversion.ConvertImperialToMetric(SavedWidth2)).ToString()
            Height3.Text = (UnitConversion.ConvertImperialToMetric(SavedHeight3)).ToString()
            Width3.Text = (UnitConversion.ConvertImperialToMetric(SavedWidth3)).ToString()
            Me.HeightHeading.Text = "Height (m)"
            Me.WidthHeading.Text = "Width (m)"
            Me.SubtractionsHeading.Text = "Subtractions (m^2)"
        Else
            Height1.Text = (SavedHeight1).ToString()
            Width1.Text = (SavedWidth1).ToString()
            Height2.Text = (SavedHeight2).ToString()
            Width2.Text = (SavedWidth2).ToString()
            Height3.Text = (SavedHeight3).ToString()
            Width3.Text = (SavedWidth3).ToString()
            Me.HeightHeading.Text = "Height (ft)"
            Me.WidthHeading.Text = "Width (ft)"
            Me.SubtractionsHeading.Text = "Subtractions (ft^2)"
        End If

        ' During loading this skips the calculation, since the constructor runs
        ' UpdateCalculatedValues itself once loading ends.
        If Not SetUnitsFromLoad Then
            Call UpdateCalculatedValues()
        End If
    End Sub

    Private Sub FormGotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub FormLostFocus()

    End Sub

    Private Sub FormFocusUpdate()

    End Sub

    'Validation required for number values entered to check they fall under same decimal point
    'Errors need to be raised if the string is out of range or incorporates an invalid character 
    Public Function ValidateNumber(ByVal NumberEntry As String) As Boolean
        'all the numbers after the decimal point must be in same unit 
        'Any fractional value (lower decimal place value) can not be below or be ahead of a higher decimal place value (Higher precedence being on the left)
        Return True
    End Function

    'The FormClosing sub will save the information of the areas entered (if valid) to the '.vsm' file and commit any other changes on close 
    Private Sub FunctionAreaCalculator_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

        ' pass the valid information to be then saved in the database 


    End Sub


    Private Sub FunctionbtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Discard all the changes 
    End Sub

    Private Sub FunctionTextBoxChange(ByVal sender As Object, ByVal e As System.EventArgs)
        UpdateCalculatedValues()
    End Sub


    Private Sub LeaveFocusUpdate()

    End Sub

    Private Sub FocusChanged()

    End Sub

    Public Sub UpdateCalculatedValues()

    End Sub

End Class
