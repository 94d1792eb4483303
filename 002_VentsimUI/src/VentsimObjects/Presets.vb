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
    ''' A preset entry of the model.
    ''' </summary>
    Public Interface IPreset
    End Interface

End Namespace
