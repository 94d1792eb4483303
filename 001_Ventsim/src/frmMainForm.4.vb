Partial Public Class frmMainForm

    ''' <summary>
    ''' Nothing until an instance is assigned.
    ''' </summary>
    Private _propertyGridEditControl As PropertyGridEditControl

    ''' <summary>
    ''' Nothing until an instance is assigned. It is a separate field from
    ''' ModelExplorerFormToolWindow, which has the EditToolWindow type.
    ''' </summary>
    Private _modelExplorer As ModelExplorer

End Class
