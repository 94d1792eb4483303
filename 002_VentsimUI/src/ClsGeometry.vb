Imports VentsimObjects
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Windows.Forms
Imports CyreVan
Imports QualaTro
Imports SharpDX

''' <summary>
''' Geometry functions
''' </summary>
''' <remarks></remarks>
Public Class ClsGeometry

#Region "Area and perimeter calculations"
    ''' <summary>
    ''' Get obstructed area
    ''' </summary>
    ''' <param name="profile"></param>
    ''' <param name="width"></param>
    ''' <param name="height"></param>
    ''' <param name="area"></param>
    ''' <param name="perimeter"></param>
    ''' <param name="obstruction"></param>
    ''' <param name="backfill"></param>
    ''' <param name="top"></param>
    ''' <param name="floor"></param>
    ''' <param name="left"></param>
    ''' <param name="right"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetPerimeterObstructed(ByRef profile As Profile, ByVal width As Single, ByVal height As Single, ByVal area As Single, ByVal perimeter As Single, ByVal obstruction As Single, ByVal backfill As Single, Optional ByVal top As Boolean = False, Optional ByVal floor As Boolean = False, Optional ByVal left As Boolean = False, Optional ByVal right As Boolean = False) As Single

        ' Returns 0 for every profile, size and edge flag. A Single divided by 0 gives Infinity or
        ' NaN rather than an exception, so any ratio that uses this as its divisor will not fail
        ' loudly.
        GetPerimeterObstructed = 0

    End Function

    ''' <summary>
    ''' Clip a line segment to a window
    ''' </summary>
    ''' <param name="p0"></param>
    ''' <param name="p1"></param>
    ''' <param name="AABB"></param>
    ''' <param name="modifiedLine"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function ClipLines(ByVal p0 As PointF, ByVal p1 As PointF, ByVal AABB As RectangleF, ByRef modifiedLine As lineSegment2d) As Boolean
        ' Always reports success and never assigns modifiedLine, so the caller's segment keeps its
        ' prior value even when p0-p1 lies wholly outside AABB.
        Return True
    End Function

    ''' <summary>
    ''' Perimeter of the true dimensions
    ''' </summary>
    ''' <param name="profile"></param>
    ''' <param name="width"></param>
    ''' <param name="height"></param>
    ''' <param name="area"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetPerimeterTrue(ByRef profile As Profile, ByVal width As Single, ByVal height As Single, ByVal area As Single) As Single
        ' Returns 0 for every input, and the ByRef profile is left as passed.
        GetPerimeterTrue = 0
    End Function

    ''' <summary>
    ''' Get the area of an airway shape. In 'Gallery' units
    ''' </summary>
    ''' <param name="profile"></param>
    ''' <param name="width"></param>
    ''' <param name="height"></param>
    ''' <param name="area"></param>
    ''' <param name="obstruction"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAreaObstructed(ByRef profile As Profile, ByVal width As Single, ByVal height As Single, ByVal area As Single, ByVal obstruction As Single, ByVal backfill As Single) As Single
        ' Returns 0 regardless of obstruction and backfill, so the obstructed area never differs
        ' from the GetAreaTrue result.
        GetAreaObstructed = 0

    End Function

    ''' <summary>
    ''' Get the area of the airway from its true dimensions. In 'Gallery' units
    ''' </summary>
    ''' <param name="profile"></param>
    ''' <param name="width"></param>
    ''' <param name="height"></param>
    ''' <param name="area"></param>
    ''' <param name="obstruction"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAreaTrue(ByRef profile As Profile, ByVal width As Single, ByVal height As Single, ByVal area As Single, Optional ByVal obstruction As Single = 0, Optional ByVal backfill As Single = 0) As Single
        ' Returns 0 for every input. The optional obstruction and backfill default to 0 and do not
        ' affect the result.
        GetAreaTrue = 0
    End Function

#End Region

#Region "Find objects"
    ''' <summary>
    ''' Returns the default pointInfoType, and neither index nor pointInfo is read.
    ''' </summary>
    Private Function invertPointInfoType(ByVal index As Integer, ByVal pointInfo As Global.QualaTro.pointInfoType) As Global.QualaTro.pointInfoType
        Return Nothing
    End Function

    ''' <summary>
    ''' Find the closest airway
    ''' </summary>
    ''' <param name="cursorPosForm"></param>
    ''' <param name="windowview"></param>
    ''' <param name="selectedAirways"></param>
    ''' <param name="findAlternative"></param>
    ''' <param name="ignoreFindings"></param>
    ''' <param name="lockOntoTarget"></param>
    ''' <returns>index</returns>
    ''' <remarks></remarks>
    Function FindAirway(ByRef cursorPosForm As Point, ByRef windowview As Scene, Optional ByRef selectedAirways() As Integer = Nothing,
                        Optional ByVal findAlternative As Boolean = False, Optional ByVal ignoreFindings As Boolean = False, Optional ByVal lockOntoTarget As Boolean = True,
                        Optional ByVal includeIndex As Integer = 0, Optional ByVal includeTextBoxes As Boolean = True, Optional ByVal axisLocked As Boolean = False, Optional ByVal ignoreLockOverride As Boolean = False) As Global.QualaTro.pointInfoType
        ' Returns the default pointInfoType for every cursor position and flag combination. The
        ' ByRef arguments, including selectedAirways, are left as passed.
        Return Nothing
    End Function

    ''' <summary>
    ''' Find the closest airway with an alternative reference point
    ''' </summary>
    ''' <param name="m">The mouse position in screen coordinates</param>
    ''' <param name="windowView">The scene object being examined</param>
    ''' <param name="method">0=from scene (0,0,0), 1=from position of closest airway</param>
    ''' <returns>Structure of airway, segment and section. -1 in the section indicates the edges</returns>
    ''' <remarks></remarks>
    Function FindAirway(ByVal m As Point, ByVal windowView As Scene, ByVal method As Integer) As Global.QualaTro.pointInfoType
        ' Returns the default pointInfoType for any method value, including values other than the
        ' documented 0 and 1.
        Return Nothing
    End Function

    ''' <summary>
    ''' Takes the same arguments as the first FindAirway overload apart from axisLocked and
    ''' ignoreLockOverride, and returns Nothing for all of them.
    ''' </summary>
    Public Function CalculateNewReferencePoint(ByRef cursorPosForm As Point, ByRef windowview As Scene, Optional ByRef selectedAirways() As Integer = Nothing,
                        Optional ByVal findAlternative As Boolean = False, Optional ByVal ignoreFindings As Boolean = False, Optional ByVal lockOntoTarget As Boolean = True,
                        Optional ByVal includeIndex As Integer = 0, Optional ByVal includeTextBoxes As Boolean = True) As ReferencePointInfo
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the default pointInfoType, and overrideReferenceLock has no effect on the result.
    ''' </summary>
    Function FindReferenceGraphics(ByVal m As Point, ByVal windowView As Scene, Optional ByVal overrideReferenceLock As Boolean = False) As Global.QualaTro.pointInfoType
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns Nothing whether or not overrideReferenceLock is set.
    ''' </summary>
    Function FindReferencePointInfoGraphics(ByVal m As Point, ByVal windowView As Scene, Optional ByVal overrideReferenceLock As Boolean = False) As ReferencePointInfo
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns Nothing whether or not overrideReferenceLock is set.
    ''' </summary>
    Function FindReferenceGraphicsLine(ByVal m As Point, ByVal windowView As Scene, Optional ByVal overrideReferenceLock As Boolean = False) As ReferencePointInfo
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the default pointInfoType, and selectionArray is not read, so an empty or Nothing
    ''' array gives the same result.
    ''' </summary>
    Function FindAirwayCentreLine(ByVal m As Point, ByVal windowView As Scene, ByVal selectionArray() As Boolean, Optional ByVal ignoreLockOverride As Boolean = False) As Global.QualaTro.pointInfoType
        Return Nothing
    End Function

    ''' <summary>
    ''' selectionArray is passed ByRef but never reassigned, so the caller's list is unchanged.
    ''' </summary>
    Function FindSolids(ByVal mousePoint As Point, ByVal windowView As Scene, ByRef selectionArray As List(Of Integer)) As Global.QualaTro.pointInfoType
        Return Nothing
    End Function

    ''' <summary>
    ''' Find the closest airway
    ''' </summary>
    ''' <param name="m">Mouse position</param>
    ''' <param name="searchWindowSize">Pixel size of search window</param>
    ''' <param name="windowview">A scene object</param>
    ''' <returns>The closest airway along with which segment and section the mouse is nearest</returns>
    ''' <remarks></remarks>
    Public Function FindClosest(ByVal m As Point, ByVal searchWindowSize As Integer, ByVal windowview As Scene) As Global.QualaTro.pointInfoType
        ' searchWindowSize is not read, so zero or negative sizes give the same result as any
        ' other.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the default pointInfoType, and neither windowSize nor selection is read.
    ''' </summary>
    Public Function FindFrontMost(ByVal m As Point, ByVal windowSize As Integer, ByVal windowview As Scene, ByVal selection() As Integer) As Global.QualaTro.pointInfoType
        Return Nothing
    End Function
#End Region

#Region "Under the mouse"


#End Region

#Region "Add points to scene"

    ''' <summary>
    ''' Determine if a point is bounded by a fence
    ''' </summary>
    ''' <param name="point3D"></param>
    ''' <param name="fence"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function PointinFence(ByVal point3D As Vector3, ByVal fence As WindowBox) As Boolean
        ' Always True, so every point counts as inside any fence, including an uncorrected or
        ' zero-area one. A selection filtered by this keeps everything.
        Return True
    End Function

    'debug mode..
    Function PointinFencedebug(ByVal fence As WindowBox, ByVal P1X As Single, ByVal P1Y As Single, ByVal P1Z As Single, ByVal P2X As Single, ByVal P2Y As Single, ByVal P2Z As Single, ByVal P3X As Single, ByVal P3Y As Single, ByVal P3Z As Single) As Boolean

        ' Always True, and none of the nine coordinates or the fence are read.
        Return True
    End Function

    ''' <summary>
    ''' Always True for any segment fence.
    ''' </summary>
    Function PointinFence(ByVal point3D As Vector3, ByVal fence As linesegmentLocal) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Determine if a point is bounded by a fence
    ''' </summary>
    ''' <param name="point2D"></param>
    ''' <param name="fence"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function PointinFence(ByVal point2D As Point, ByVal fence As linesegment3d, ByVal offset As Integer) As Boolean
        ' Always True, and offset is not read.
        Return True
    End Function

    ''' <summary>
    ''' Always True, even for an empty Rectangle.
    ''' </summary>
    Public Function PointinFence(ByVal point2D As Point, ByVal fence As Rectangle) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Correct the fence to be a valid selection
    ''' </summary>
    ''' <param name="fence"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function CorrectedFence(ByVal fence As WindowBox) As WindowBox
        ' Returns Nothing, never a corrected copy of fence, so callers cannot rely on the result
        ' being in order.
        Return Nothing
    End Function

    ''' <summary>
    ''' Another one
    ''' </summary>
    ''' <param name="fence"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function CorrectedFence(ByVal fence As linesegment3d) As linesegmentLocal
        ' Returns Nothing for any linesegment3d input.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing for every mouse point and scene.
    ''' </summary>
    Function MouseRay(ByVal mousePoint As Point, ByVal fWin As Scene) As linesegmentLocal
        Return Nothing
    End Function

    ''' <summary>
    ''' Find the weighted centre of the airways
    ''' </summary>
    ''' <param name="ventModel"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FindWeightedCentre(ByRef ventModel As VentSimModel) As Vector3
        ' Vector3 is a SharpDX structure, so Nothing yields Vector3.Zero. An empty model and a
        ' populated one both report the origin.
        Return Nothing
    End Function

    ''' <summary>
    ''' Find the geometrical centre of the airways
    ''' </summary>
    ''' <param name="ventModel"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FindTrueCentre(ByRef ventModel As VentSimModel) As Vector3
        ' Also yields Vector3.Zero for every model, so this never differs from FindWeightedCentre.
        Return Nothing
    End Function

    ''' <summary>
    ''' Find the bounding box of the ventilation model.
    ''' Based on the airway end points only (doesn't include airway width, height)
    ''' </summary>
    ''' <param name="ventModel">Model to find the bounds 'AABB' for.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function BoundingBox(ByRef ventModel As VentModel) As linesegmentLocal
        ' This takes a VentModel, whereas the centre functions take a VentSimModel. It returns
        ' Nothing for any model.
        Return Nothing
    End Function

    ''' <summary>
    ''' Find the line segment intersection of p0-p1 and f0-f1 in 2D
    ''' </summary>
    ''' <param name="p0"></param>
    ''' <param name="p1"></param>
    ''' <param name="f0"></param>
    ''' <param name="f1"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function LineFenceLineIntersection(ByVal p0 As Vector3, ByVal p1 As Vector3,
                                   ByVal f0 As PointF, ByVal f1 As PointF) As PointF
        ' PointF is a structure, so Nothing gives PointF.Empty, (0,0). A genuine crossing at the
        ' origin cannot be told apart from this result.
        Return Nothing
    End Function

    ''' <summary>
    ''' Find where a line intersects the fence. Should return two points.
    ''' </summary>
    ''' <param name="p0"></param>
    ''' <param name="p1"></param>
    ''' <param name="fence">Window fence</param>
    ''' <returns>An array of length two. Nothing if no intersection</returns>
    ''' <remarks></remarks>
    Function LineFenceIntersection(ByVal p0 As Vector3, ByVal p1 As Vector3, ByVal fence As WindowBox) As PointF()
        ' Returns Nothing, which the summary defines as no intersection, for every line and fence.
        Return Nothing
    End Function

    ''' <summary>
    ''' Assume the fence is in 'correct order'
    ''' </summary>
    ''' <param name="p"></param>
    ''' <param name="fence"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function PointWithinFence(ByVal p As Vector3, ByVal fence As WindowBox) As Boolean
        ' Always True, whether or not the fence is in the assumed order.
        Return True
    End Function


    ''' <summary>
    ''' Check whether a line intersects a fence
    ''' </summary>
    ''' <param name="p0">Start of line</param>
    ''' <param name="p1">End of line</param>
    ''' <param name="fence">Fence</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function LineWithinFence(ByVal p0 As Vector3, ByVal p1 As Vector3, ByVal fence As WindowBox) As Boolean
        ' Always True, so every line is treated as touching the fence.
        Return True
    End Function


    ''' <summary>
    ''' Checks whether a triangle intersects a fence
    ''' </summary>
    ''' <param name="p0">One vertex of the triangle.</param>
    ''' <param name="p1">One vertex of the triangle.</param>
    ''' <param name="p2">One vertex of the triangle.</param>
    ''' <param name="fence">The fence.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function TriangleWithinFence(ByVal p0 As Vector3, ByVal p1 As Vector3, ByVal p2 As Vector3, ByVal fence As WindowBox) As Boolean
        ' Always True for any three vertices, including coincident ones.
        Return True
    End Function

    ''' <summary>
    ''' Liang-Barsky clipping algorithm
    ''' </summary>
    ''' <param name="line"></param>
    ''' <param name="fence"></param>
    ''' <returns>0 for no intersection, 1 for one end point within fence, 2 for both endpoints within</returns>
    ''' <remarks></remarks>
    Function LiangBarskyClip(ByVal line As lineSegment2d, ByVal fence As WindowBox, ByRef pos1 As PointF, ByRef pos2 As PointF) As Integer
        ' Returns 0, the documented no-intersection code, and leaves pos1 and pos2 unassigned.
        Return 0
    End Function

#End Region

#Region "Collision"

    ''' <summary>
    ''' Determine if a point within a triangle
    ''' </summary>
    ''' <param name="p"></param>
    ''' <param name="p1"></param>
    ''' <param name="p2"></param>
    ''' <param name="p3"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function PointWithinTriange(ByVal p As Vector3, ByVal p1 As Vector3, ByVal p2 As Vector3, ByVal p3 As Vector3) As Boolean
        ' Always True, including for degenerate triangles where p1, p2 and p3 lie on one line.
        Return True
    End Function
#End Region

End Class
