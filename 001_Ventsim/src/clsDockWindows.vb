''' <summary>
''' Exposes three SplitContainers and methods that link numbered slots to panels, add, remove or
''' replace FrmRenderPage forms by id, count and test docks, map a mouse point to a drop window
''' number and arrange panels by an orientation code.
''' </summary>
Public Class clsDockWindows
    Public SplitContainerFull, SubContainerBottom, SubContainerTop As SplitContainer

    Public Sub New(numberOfDocks As Integer)

    End Sub

    Public Sub Link(container As SplitterPanel, slotNumber As Integer)

    End Sub
    Public Sub LinkSplitContainer(container As SplitContainer)

    End Sub
    Public Sub LinkSplitUpper(container As SplitContainer)

    End Sub
    Public Sub LinkSplitLower(container As SplitContainer)

    End Sub
    Public Sub ShowPanels()

    End Sub
    Public Function Exists(dockNumber As Integer) As Boolean

    End Function
    Public Function Count() As Integer

    End Function
    Public Function Add(ByRef newForm As FrmRenderPage, formID_number As Integer) As Boolean

    End Function
    Public Function Remove(formID_number As Integer) As Boolean


    End Function
    Public Function Replace(ByRef newForm As frmRenderPage, preferredDestination As Integer) As Boolean

            
    End Function
    Public Function GetDropWindow(mousePoint As Point) As Integer

    End Function
    Public Sub Arrange(orientation As Integer)

    End Sub

End Class
