''' <summary>
''' Pairs a node's index and position with a distance used as its sort key and a test flag, so nodes
''' can be reordered while keeping their index.
''' </summary>
Public Structure SortableNodeIndex
	Public nodeIndex As Integer
	Public nodePosition As SharpDX.Vector3
	Public distanceToSortBy As Single
	Public testNode As Boolean

	Public Sub New(nodeIndex As Integer, nodePosition As SharpDX.Vector3, distanceToSortBy As Single, testNode As Boolean)
		Me.nodeIndex = nodeIndex
		Me.nodePosition = nodePosition
		Me.distanceToSortBy = distanceToSortBy
		Me.testNode = testNode
	End Sub
End Structure
