' The Airways ribbon bar of the main window, which this main window (menus and tool strips, no ribbon) lacks:
' only its autolabelling check box is read (by dlgVentlogAddNew), and it stays unchecked, as a new one is.
Friend Module RibbonBarAirways
    Friend ReadOnly CboAutolabellingEnabled As New CheckBox
End Module
