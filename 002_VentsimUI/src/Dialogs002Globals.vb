''' <summary>
''' The main window's members the dialogs reach through frmMain.
''' </summary>
Partial Public Class frmMain
    Private Shared printDialog As dlgPrintNew

    ''' <summary>
    ''' The main window's print settings window, made on first use.
    ''' </summary>
    Public Shared Function GetPrintDialog() As dlgPrintNew
        If printDialog Is Nothing OrElse printDialog.IsDisposed Then printDialog = New dlgPrintNew()
        Return printDialog
    End Function
End Class
