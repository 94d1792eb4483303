Imports QualaTro

''' <summary>
''' The stores that the settings pages read and write.
''' </summary>
Public Module SettingsStores

    ''' <summary>
    ''' The main window; it sets this when it opens.
    ''' </summary>
    Public gFrmMain As IMainForm

    ''' <summary>
    ''' Application display and cost settings, by name.
    ''' </summary>
    Public tApp As New TypeAppSettings

    ''' <summary>
    ''' Surface climate, rock and gas settings of the model.
    ''' </summary>
    Public gSimEnvironment As New TypeSimEnvironment

    ''' <summary>
    ''' Simulation settings of the open study.
    ''' </summary>
    Public GStudy As New TypeStudy

    ''' <summary>
    ''' The open study (the same object as GStudy).
    ''' </summary>
    Public ReadOnly Property mStudy As TypeStudy
        Get
            Return GStudy
        End Get
    End Property

    ''' <summary>
    ''' The program's display settings (modSystemSettings.SystemSet).
    ''' </summary>
    Public ReadOnly Property SysSet As TypeSystemSettings
        Get
            Return modSystemSettings.SystemSet
        End Get
    End Property

    ''' <summary>
    ''' The language the program starts in.
    ''' </summary>
    Public LanguageDefault As languages = languages.English

    ''' <summary>
    ''' The application setting called name (tApp.vSetting).
    ''' </summary>
    Public Function CStg(name As String) As Object
        Return tApp.vSetting(name)
    End Function

End Module

''' <summary>
''' Access to the application settings as a whole.
''' </summary>
Public Module CommonModule

    ''' <summary>
    ''' The application display and cost settings (tApp).
    ''' </summary>
    Public ReadOnly Property ApplicationSettings As TypeAppSettings
        Get
            Return tApp
        End Get
    End Property

End Module
