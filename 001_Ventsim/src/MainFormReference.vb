''' <summary>
''' The program's main window, for code that keeps its own windows and panels within it (such as
''' ClsMySettings.CopyFromSettings). The main window sets it when it is created.
''' </summary>
Public Module MainFormReference

    Public VentsimMainForm As Form

    ''' <summary>The program's cached copy of its settings (moved here from 002's appDeclareCommonVariables, which can't see ClsMySettings).</summary>
    Public myCacheSettings As ClsMySettings

    ''' <summary>
    ''' The window the defaults editor was opened for; frmDefaults.SetGrid sets it and clears it when
    ''' the editor closes.
    ''' </summary>
    Public setForm As Form

End Module
