Imports DevExpress.XtraVerticalGrid.Rows
Imports VentsimObjects


Public Class RoomInfoEditControl
    Public Sub New()

        ' The Room view model type is fixed in the base before the designer components are
        ' created.
        MyBase.New(VentsimObjects.ViewModelType.Room)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>Shows the results of the room with this data index, from the simulation the dialogs read.</summary>
    Public Sub UpdateControl(ByVal dataIndex As Integer)
        propertyGrid.SelectedObject = SimulationHelper.ActiveOrRunningGenericSimulation.GetRoomInfoValue(dataIndex)
    End Sub
End Class
