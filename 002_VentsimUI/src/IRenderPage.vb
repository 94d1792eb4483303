' Rendering-surface contract: callers get its graphics object and bounds, switch text and icons on
' or off, and hear about toggle and saved-view changes.
Imports System.Drawing

Public Interface IRenderPage

    Property gPosVisibility() As Point

    ReadOnly Property D3D() As clsFormGraphics

    ReadOnly Property ControlRectangle() As Rectangle
    Sub TriggerUpdate()
    Sub UpdateTextState(allOn As Boolean)
    Event TextToggleStateChanged As EventHandler(Of Boolean)
    Event IconToggleStateChanged As EventHandler(Of Boolean)
    Event SavedViewIndexChanged As EventHandler
    Sub SetDisplayText(show As Boolean)
    Sub ToggleIcons()
End Interface
