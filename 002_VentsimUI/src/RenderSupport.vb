''' <summary>
''' How the mouse moves the camera of a render view.
''' </summary>
Public Enum CameraControlMode
    Move
End Enum

''' <summary>
''' The panel a render page (frmRenderPage) draws its view in. The 3D drawing itself is the
''' renderer's; this control holds the view's camera mode and fill setting.
''' </summary>
Public Class RenderControl
    Inherits UserControl

    Public Property cameraControlMode As CameraControlMode

    ''' <summary>True draws airways filled, False as wire outlines.</summary>
    Public Property DrawFillMode As Boolean

End Class
