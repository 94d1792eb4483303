Imports System.ComponentModel
Imports VentsimUI.GlobalizedPropertyGrid

''' <summary>
''' The program's own display settings that the colour, controls and coordinates pages edit.
''' </summary>
Public Class TypeSystemSettings
    Public Colors As New clsColorSettings
    Public Controls As New clsControls
    Public Coordinates As New clsCoordinates
End Class

Public Module modSystemSettings

    ''' <summary>
    ''' The program's display settings.
    ''' </summary>
    Public SystemSet As New TypeSystemSettings

End Module

''' <summary>
''' The view the model is drawn in.
''' </summary>
Public Class TypeProjection
    ''' <summary>
    ''' Model metres per screen pixel at the current zoom.
    ''' </summary>
    Public scaleXduMetre As Single = 1
End Class

''' <summary>
''' The open model's view and the resets of the display settings to their standard values.
''' </summary>
Public Module BORM

    Public CurrentProjection As New TypeProjection

    ''' <summary>
    ''' Puts every colour setting back to its standard value (its DefaultValue).
    ''' </summary>
    Public Sub ResetColorSettings()
        ResetToDefaults(SystemSet.Colors)
    End Sub

    ''' <summary>
    ''' Puts every control setting back to its standard value (its DefaultValue).
    ''' </summary>
    Public Sub ResetControls()
        ResetToDefaults(SystemSet.Controls)
    End Sub

    Private Sub ResetToDefaults(settings As Object)
        For Each pd As PropertyDescriptor In TypeDescriptor.GetProperties(settings)
            If Not pd.IsReadOnly AndAlso pd.Name <> "RESETME" AndAlso pd.CanResetValue(settings) Then pd.ResetValue(settings)
        Next
    End Sub

End Module
