Imports DevExpress.XtraVerticalGrid.Rows
Imports VentsimObjects

Public Class PropertyGridEditRoom

    Public Sub New(ByVal room As Room)

        ' This call is required by the designer.
        InitializeComponent()

        ' The info editor is built in code and hosted on the first tab page.
        Dim editor As RoomInfoEditControl = New RoomInfoEditControl()

        TabPage1.Controls.Add(editor)
        editor.UpdateControl(room.CurrentDataIndex())

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
