''' <summary>
''' A message box that closes itself after a time (clsManagerAction.MsgBoxTemporary).
''' </summary>
Public Class dlgTempMessage
    Inherits System.Windows.Forms.Form
End Class

''' <summary>
''' A window of a dust profile's graph (clsManagerAction.DustProfileGraphWindows).
''' </summary>
Public Class dlgDustProfileEditor
    Inherits System.Windows.Forms.Form
End Class

''' <summary>
''' A window of a path or dynamic graph (clsManagerAction.PathGraphs, DynamicGraphs).
''' </summary>
Public Class dlgGraphNew
    Inherits System.Windows.Forms.Form
End Class

''' <summary>
''' A window of an airway's graph over the stages (clsManagerAction.StageGraphs).
''' </summary>
Public Class dlgStageAirwayGraph
    Inherits System.Windows.Forms.Form
End Class

''' <summary>
''' The properties of a waterway.
''' </summary>
Public Class WaterwayProperties

    ''' <summary>
    ''' Which end's temperature a waterway's temperature is given at (clsManagerAction's waterway
    ''' temperature routines take it with the temperature in and out).
    ''' </summary>
    Public Enum theTemperatureIs
        Inlet
        Outlet
    End Enum

End Class
