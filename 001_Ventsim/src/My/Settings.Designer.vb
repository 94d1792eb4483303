Namespace My

    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Synchronized wraps the settings object so property access from several threads is
        ''' serialized. Every caller shares this one instance through Default.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CavingBlastVoidSpaceMethodIndex() As Integer
            Get
                Return CType(Me("CavingBlastVoidSpaceMethodIndex"),Integer)
            End Get
            Set
                Me("CavingBlastVoidSpaceMethodIndex") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property ClipElevationDistance() As Single
            Get
                Return CType(Me("ClipElevationDistance"),Single)
            End Get
            Set
                Me("ClipElevationDistance") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseMultiGoalSeek() As Boolean
            Get
                Return CType(Me("UseMultiGoalSeek"),Boolean)
            End Get
            Set
                Me("UseMultiGoalSeek") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property BordPillarPillarWidth() As Single
            Get
                Return CType(Me("BordPillarPillarWidth"),Single)
            End Get
            Set
                Me("BordPillarPillarWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property BordPillarLength() As Single
            Get
                Return CType(Me("BordPillarLength"),Single)
            End Get
            Set
                Me("BordPillarLength") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property BordPillarWidthLeft() As Single
            Get
                Return CType(Me("BordPillarWidthLeft"),Single)
            End Get
            Set
                Me("BordPillarWidthLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property BordPillarWidthRight() As Single
            Get
                Return CType(Me("BordPillarWidthRight"),Single)
            End Get
            Set
                Me("BordPillarWidthRight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property BordPillarAirwayWidth() As Single
            Get
                Return CType(Me("BordPillarAirwayWidth"),Single)
            End Get
            Set
                Me("BordPillarAirwayWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property BordPillarAirwayHeight() As Single
            Get
                Return CType(Me("BordPillarAirwayHeight"),Single)
            End Get
            Set
                Me("BordPillarAirwayHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property BordPillarPillarLength() As Single
            Get
                Return CType(Me("BordPillarPillarLength"),Single)
            End Get
            Set
                Me("BordPillarPillarLength") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BordPillarPillarDefinition() As Integer
            Get
                Return CType(Me("BordPillarPillarDefinition"),Integer)
            End Get
            Set
                Me("BordPillarPillarDefinition") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AirwayShapeQuality() As Integer
            Get
                Return CType(Me("AirwayShapeQuality"),Integer)
            End Get
            Set
                Me("AirwayShapeQuality") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property EnableTexturedAirways() As Boolean
            Get
                Return CType(Me("EnableTexturedAirways"),Boolean)
            End Get
            Set
                Me("EnableTexturedAirways") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ExportSelected() As Boolean
            Get
                Return CType(Me("ExportSelected"),Boolean)
            End Get
            Set
                Me("ExportSelected") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_KeepExistingAirways() As Boolean
            Get
                Return CType(Me("ReferenceImport_KeepExistingAirways"),Boolean)
            End Get
            Set
                Me("ReferenceImport_KeepExistingAirways") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property BordPillarLayers() As Integer
            Get
                Return CType(Me("BordPillarLayers"),Integer)
            End Get
            Set
                Me("BordPillarLayers") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property BordPillarLayerSpacing() As Single
            Get
                Return CType(Me("BordPillarLayerSpacing"),Single)
            End Get
            Set
                Me("BordPillarLayerSpacing") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property BordPillarSwitchToVertical() As Boolean
            Get
                Return CType(Me("BordPillarSwitchToVertical"),Boolean)
            End Get
            Set
                Me("BordPillarSwitchToVertical") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.Ventsim.My.MySettings
            Get
                Return Global.Ventsim.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
