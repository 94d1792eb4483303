Imports VentsimObjects.Presets

Namespace Global.VentsimObjects

    ''' <summary>
    ''' Which part of the model a property page shows.
    ''' </summary>
    Public Enum ViewModelType
        BaseVM
        Room
        Simulation
    End Enum

    ''' <summary>
    ''' Gives a property page the model data and presets it shows.
    ''' </summary>
    Public Interface IViewModelHelper
        Function GetViewModelData(modelType As ViewModelType) As Object
        Function GetPresets(Of T)(presetType As PresetType) As List(Of T)
    End Interface

End Namespace
