' Holds the state of a settings form built around a WinForms PropertyGrid. That state is a shared
' NLog logger, public HQClass and Object references, and an UpdateMatrix of Boolean flags kept in
' pendingUpdates beside an isUpdating flag.
Imports System.Windows.Forms
Imports VentsimData
Imports VentsimUI.GlobalizedPropertyGrid

Imports NLog

Partial Public Class frmDefaults
	''' <summary>
	''' Shared, so one logger named after this class serves every instance of the form.
	''' </summary>
	Private Shared logger As Logger = LogManager.GetCurrentClassLogger()

	Public HQDefaults As HQClass

	''' <summary>
	''' A value type of ten Boolean flags, all False in a new value. Copying it copies every flag,
	''' so changes made to a copy never reach pendingUpdates.
	''' </summary>
	Public Structure UpdateMatrix
		Public updateText As Boolean
		Public updateColors As Boolean
		Public updateArrows As Boolean
		Public resetDisplay As Boolean
		Public render As Boolean
		Public updateMainBuffer As Boolean
		Public updateGraphicsColors As Boolean
		Public updateGraphics As Boolean
		Public fonts As Boolean
		Public updateGrid As Boolean
	End Structure

	Public propertyObject As Object

	''' <summary>
	''' Because this is a field, pendingUpdates.render = True changes it in place. pendingUpdates =
	''' New UpdateMatrix() clears every flag at once.
	''' </summary>
	Private pendingUpdates As UpdateMatrix
	Private isUpdating As Boolean

	Public Sub SetGrid(itemName As String, ByRef activeForm As Form)

	End Sub

	Private Sub setToolTip()

	End Sub

	Private Sub ApplyPropertyChange(refresh As Boolean, descriptor As System.ComponentModel.PropertyDescriptor)

	End Sub

	Public Sub SearchGridItems(griditems As GridItemCollection, itemName As String)

	End Sub

	Private Sub frmDefaults_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

	End Sub

	Private Sub frmDefaults_Load(sender As Object, e As EventArgs) Handles MyBase.Load

	End Sub

	Public Sub myUpdate()

	End Sub

	Private Sub PropertyGrid_PropertySortChanged(a As Object, b As EventArgs)

	End Sub

	Private Sub PropertyGrid_PropertyValueChanged(a As Object, b As PropertyValueChangedEventArgs)

	End Sub

	Private Sub PropertyGrid_SelectedObjectsChanged(a As Object, b As EventArgs)

	End Sub

	Private Function CheckGrid(ByRef grid As PropertyGrid, index As Integer) As Boolean
		Return True
	End Function

End Class
