Imports System.Drawing

''' <summary>
''' One occupant: its real position and size.
''' </summary>
Public Class People
    Public positionReal As PointF
    Public size As Single
End Class
''' <summary>
''' A box of people, with its size and the screen region that contains it.
''' </summary>
Public Class RABox
    Public Width As Single
    Public Height As Single
    Public Peoples As List(Of People)
    Public ContainingRegion As Rectangle


    ''' <summary>
    ''' Update screen position given the chosen coordinates.
    ''' </summary>
    ''' <param name="personID">Index of the People.</param>
    ''' <param name="screenposition">Chosen coordinates on screen - screen coordinates.</param>
    ''' <returns>The snaped grid point.</returns>
    Public Function UpdateScreenPosition(ByVal personID As Integer, ByVal screenposition As Point) As PointF

        ' Returning Nothing from a structure type yields its default, so this gives (0, 0), and
        ' the properties below give an empty Rectangle.
        Return Nothing


    End Function

    ''' <summary>
    ''' Get people box screen coordinates represented by the current index.
    ''' </summary>
    ''' <param name="personID">Index of the People.</param>
    ''' <returns>The top left corner coordinates as the start point of the box.</returns>
    ''' <remarks>This function finds the box given a real point: snap to a grid point before look up.</remarks>
    Default Public ReadOnly Property GetPeoplePosition(ByVal personID As Integer) As Rectangle
        Get

            Return Nothing

        End Get
    End Property

    ''' <summary>
    ''' Grid boundary that contains all the people.
    ''' </summary>
    Public ReadOnly Property GetDrawingBox As Rectangle
        Get

            Return Nothing

        End Get
    End Property

End Class
