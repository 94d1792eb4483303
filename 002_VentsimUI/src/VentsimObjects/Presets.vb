Namespace Global.VentsimObjects

    ''' <summary>
    ''' The model's preset libraries (ventilation types, shock losses and the rest); a set of them is
    ''' what a file's presets load into (clsManagerFiling.CleanUpAirTypeColors).
    ''' </summary>
    Public Class Presets

        ''' <summary>
        ''' The kinds of preset the model keeps.
        ''' </summary>
        Public Enum PresetType
            None = 0
            Ventilation
            ShockLoss
        End Enum

        ''' <summary>
        ''' A preset entry of the model; a class, as the property pages import it (an interface cannot be imported).
        ''' </summary>
        Public Class IPreset
        End Class

    End Class

End Namespace
