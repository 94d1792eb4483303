''' <summary>
''' The program's main window, for code that keeps its own windows and panels within it (such as
''' ClsMySettings.CopyFromSettings). The main window sets it when it is created.
''' </summary>
Public Module MainFormReference

    Public VentsimMainForm As Form

End Module
