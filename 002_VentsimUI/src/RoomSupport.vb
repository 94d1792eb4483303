''' <summary>
''' The open model as the room dialog reads it: the pictures of its 24 layer swatches, its
''' temperature units and the factor from kW to the power it shows.
''' </summary>
Public NotInheritable Class ThisDocument

    ''' <summary>The picture of each layer swatch, in swatch order; Nothing keeps a swatch's colour.</summary>
    Public Shared ReadOnly Pictures As Image() = New Image(23) {}

    ''' <summary>The power shown is in kW, that is kJ per second, as the results are.</summary>
    Public Shared KWperSecond As Double = 1

    ''' <summary>True when temperatures are shown in deg C, as the model's units are metric.</summary>
    Public Shared ReadOnly Property MetricTemperatures As Boolean
        Get
            Return Old_UnitsConversion.metricUnits
        End Get
    End Property

    ''' <summary>Puts each swatch's picture into its box, the first picture into the first box.</summary>
    Public Shared Sub GetPictures(ByVal ParamArray boxes As PictureBox())
        For i As Integer = 0 To Math.Min(boxes.Length, Pictures.Length) - 1
            If Pictures(i) IsNot Nothing Then boxes(i).Image = Pictures(i)
        Next
    End Sub

    Private Sub New()
    End Sub

End Class
