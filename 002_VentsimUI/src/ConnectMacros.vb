' Holds a connect macro and a list of Ventsim devices for a designer-based class, with handlers
' for its Load event and grid view, plus methods for updating the macro or an object chosen by
' Guid.
Imports QualaTro
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Public Class ConnectMacros
    ''' <summary>
    ''' Defaults to True, so all items show until a caller sets it otherwise.
    ''' </summary>
    Public Property ShowAll As Boolean = True

    ''' <summary>
    ''' Devices and Macro have no initialiser, so both stay Nothing until a caller assigns them.
    ''' </summary>
    Public Devices As List(Of VentsimDevices)
    Public Macro As VentsimObjects.ConnectMacro


#Region "Grid View"
    Private Sub GridView1_CustomColumnGroup(sender As Object, e As CustomColumnDataEventArgs)
    End Sub
    Private Sub GridView1_CustomUnboundColumnData(sender As Object, e As EventArgs)
    End Sub


#End Region

    Private Function ID(ByVal i As Integer) As Guid

    End Function

#Region "Load & update"
    Public Sub UpdateMacro()
    End Sub
    Private Sub ConnectMacros_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub UpdateObject(id As Guid)

    End Sub

#End Region


End Class
