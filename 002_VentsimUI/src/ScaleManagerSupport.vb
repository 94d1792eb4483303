Imports System.Runtime.CompilerServices

''' <summary>
''' The display scales the scale manager sets: graph and icon sizes in percent, and whether the
''' view draws with its default rendering.
''' </summary>
Public Class SelectionTools
    Public Shared graph_scale As Integer = 100
    Public Shared icon_size As Integer = 100
    Public Shared UseDefaultRendering As Boolean = True
End Class

Public Module ScaleManagerSupport
    ''' <summary>
    ''' The program's main window (Module1.MainUI).
    ''' </summary>
    Public ReadOnly Property MDIMainForm As Form
        Get
            Return MainUI
        End Get
    End Property

    ''' <summary>
    ''' The screen point at the top left of the window's caption.
    ''' </summary>
    <Extension()>
    Public Function CaptionPoint(handle As IntPtr) As Point
        Dim window As Control = Control.FromHandle(handle)
        Return If(window Is Nothing, Point.Empty, window.Location)
    End Function

    ''' <summary>
    ''' The 3D view redraws its text from the scales here; the view is not part of this library,
    ''' so nothing is drawn.
    ''' </summary>
    Public Sub RefreshTextObjectsFromScaleManager()
    End Sub
End Module
