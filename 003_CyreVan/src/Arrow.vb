' Holds an arrow's position value and color, with two Generate overloads. The shorter overload
' takes one wireframe size and one solid size and forwards them to the full overload, which takes
' separate width, height and length values for each.
Imports QualaTro
Imports SharpDX
Imports System.Math

Public Class Arrow
    Public ArrowPosition As Single = 0.5
    Public Color As Integer


    Public Sub Generate(_p0 As Vector3, _p1 As Vector3, _wireFrameArrowSize As Single, _solidArrowSize As Single, _widthCenter As Single, _heightCenter As Single, _zOffset As Single, _color As Integer, _rotation As Single)
        ' Each size is repeated three times: a wireframe size of 2 becomes width 2, height 2 and
        ' length 2, and the solid size is handled the same way. All other arguments pass through
        ' unchanged, in the same order.
        Generate(_p0, _p1, _wireFrameArrowSize, _wireFrameArrowSize, _wireFrameArrowSize, _solidArrowSize, _solidArrowSize, _solidArrowSize, _widthCenter, _heightCenter, _zOffset, _color, _rotation)
    End Sub


    Public Sub Generate(_p0 As Vector3, _p1 As Vector3, _wireFrameArrowWidth As Single, _wireFrameArrowHeight As Single, _wireFrameArrowLength As Single, _solidArrowWidth As Single, _solidArrowHeight As Single, _solidArrowLength As Single, _widthCenter As Single, _heightCenter As Single, _zOffset As Single, _color As Integer, _rotation As Single)
    End Sub


End Class
