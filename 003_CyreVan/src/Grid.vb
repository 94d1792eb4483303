Imports QualaTro
Imports SharpDX
Imports System.Math
Imports ceometric.ComputationalGeometry.Hull
Imports ceometric.ComputationalGeometry.Datatypes.Vertex
Imports ceometric.ComputationalGeometry.Datatypes.Mesh
Imports ceometric.ComputationalGeometry.Datatypes.GridMesh

''' <summary>
''' MaxGridSize is Shared ReadOnly, not Const, so other assemblies read its value at run time
''' instead of a copy fixed when they were built.
''' </summary>
Public Class Grid

    ''' <summary>
    ''' If the size of the full x or y grid is greater than this, then it is rendered in
    ''' sections
    ''' This limit has been intrduced due to the possibility that a large grid will take
    ''' too long to render and the GPU driver will be reset due to an unresponsive GPU
    ''' Limiting it to a grid of 250 vertices (125 edges) per dimension fixes that in
    ''' testing
    ''' </summary>
    Public Shared ReadOnly MaxGridSize As Integer = 250
    Public VertexNumber As Integer

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Takes a full start point and a second one worked out with MaxGridSize, because a large
    ''' grid is built in sections. CreateGridSection takes only one start point.
    ''' </summary>
    Public Sub CreateGrid(_centerZ As Single, _spacing As Single, _startPoint As Vector3, _startPointUsingMaxGridSize As Vector3, _direction As Integer, _modelSizeX As Single, _modelSizeY As Single, _axisX As Single, _axisY As Single, _gridColor As Integer, _gridSheetColor As Integer, _device As SharpDX.Direct3D9.Device)
    End Sub

    ''' <summary>
    ''' Builds one section, and unlike CreateGrid it also needs the model center, the z sizes
    ''' and the spin angle. _coordCenterZ is a Double while the other coordinates are Single.
    ''' </summary>
    Public Sub CreateGridSection(_centerZ As Single, _spacing As Single, _startPoint As Vector3, _direction As Integer, _modelSizeX As Single, _modelSizeY As Single, _modelSizeZ As Single, _axisX As Single, _axisY As Single, _axisZ As Single, _gridColor As Integer, _gridSheetColor As Integer, _modelCenter As Vector3, _coordCenterZ As Double, _spinAngle As Single, _device As Direct3D9.Device)
    End Sub


End Class
