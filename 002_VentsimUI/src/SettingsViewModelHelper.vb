' Implements the settings view-model helper interface. Both interface functions have empty bodies,
' so each returns Nothing whatever model type or preset type is asked for.
Imports NLog
Imports VentsimObjects
Imports VentsimObjects.Presets
Imports VentsimUI.Utility

Public Class SettingsViewModelHelper
    Implements IViewModelHelper

    Public Function GetViewModelData(modelType As ViewModelType) As Object Implements IViewModelHelper.GetViewModelData

    End Function
    Private Shared ReadOnly logger As Logger = LogManager.GetCurrentClassLogger

    Sub New()
    End Sub
    Public Function GetPresets(Of T)(presetType As Presets.PresetType) As List(Of T) Implements IViewModelHelper.GetPresets

    End Function
End Class
