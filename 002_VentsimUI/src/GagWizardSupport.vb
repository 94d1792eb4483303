Public Module GagWizardSupport
    ''' <summary>Decimal places of a value shown at high precision, the most any of the forms shows.</summary>
    Public Const HIGH_PRECISION_DISPLAY As Integer = 3
End Module
