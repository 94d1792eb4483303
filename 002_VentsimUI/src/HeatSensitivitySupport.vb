''' <summary>
''' The heat sensitivity dialog the simulator events keep open (SimulatorUIEvents); nothing calls
''' its members yet.
''' </summary>
Public Class dlgHeatSensitivity
    Inherits System.Windows.Forms.Form
End Class
