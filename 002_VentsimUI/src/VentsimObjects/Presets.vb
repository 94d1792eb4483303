Namespace Global.VentsimObjects.Presets

    ''' <summary>
    ''' The kinds of preset the model keeps (ventilation types, shock losses and the rest).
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

End Namespace
