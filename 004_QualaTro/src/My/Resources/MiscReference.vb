' Declares a module of read-only string properties named after user messages and measurement
' labels, followed by the application settings class and its accessor. The settings object is one
' shared, synchronized instance. In a Windows Forms build, the first read of Default attaches a
' shutdown handler that saves settings on exit when SaveMySettingsOnExit is set. My.Settings
' reaches that same instance through MySettingsProperty, so the first use of My.Settings is what
' arms the auto-save.
Imports System.ComponentModel
Imports System.Configuration
Imports System.Data.Common
Imports System.Drawing.Imaging
Imports O2S.Components.PDFRender4NET
Imports SharpDX
Imports SharpDX.Direct3D9

Namespace My.Resources

''' <summary>
''' Members of a module are promoted to the enclosing namespace, so callers write My.Resources.Name
''' without naming the module.
''' </summary>
Public Module Resources

    Public ReadOnly Property YouHaveOpenedARecoveryTempFileWeHIGHLYRecommendThatYouSaveThisFile As String
        Get
        End Get
    End Property

    Public ReadOnly Property YouMayBeTheVictimOfCounterfeitSoftware As String
        Get
        End Get
    End Property

    Public ReadOnly Property YouMayNeedToAdjustCoodinateDirectionsInTheSettingsMenuItemToOrientateYourNetworkCorrectly As String
        Get
        End Get
    End Property

    Public ReadOnly Property YouMustEnterAllFields As String
        Get
        End Get
    End Property

    Public ReadOnly Property YouMustSelectAtLeastOneAuditFromTheListToProceed As String
        Get
        End Get
    End Property

    Public ReadOnly Property YouMustStartTheAuditProcessBeforeModification As String
        Get
        End Get
    End Property

    Public ReadOnly Property YouMustStartTheAuditProcessFirst As String
        Get
        End Get
    End Property

    Public ReadOnly Property YourCurrentVersion As String
        Get
        End Get
    End Property

    Public ReadOnly Property YourCurrentVersionIs As String
        Get
        End Get
    End Property

    Public ReadOnly Property YourNetworkWillBeSetToStaticPressureMethodToMaintainMaximumCompatibility As String
        Get
        End Get
    End Property

    Public ReadOnly Property YourWallFrictionPresetsHaveHadSomeFrictionFactorsAdded As String
        Get
        End Get
    End Property

    Public ReadOnly Property YourWallFrictionPresetsHaveHadSomeRoughnessesAdded As String
        Get
        End Get
    End Property

    Public ReadOnly Property YSO2 As String
        Get
        End Get
    End Property

    Public ReadOnly Property YSoot As String
        Get
        End Get
    End Property

    Public ReadOnly Property Z As String
        Get
        End Get
    End Property

    Public ReadOnly Property Z1 As String
        Get
        End Get
    End Property

    Public ReadOnly Property Z11 As String
        Get
        End Get
    End Property

    Public ReadOnly Property Z12 As String
        Get
        End Get
    End Property

    Public ReadOnly Property Z2 As String
        Get
        End Get
    End Property

    Public ReadOnly Property zAirFlow As String
        Get
        End Get
    End Property

    Public ReadOnly Property zAirMassflow As String
        Get
        End Get
    End Property

    Public ReadOnly Property zAirVelocity As String
        Get
        End Get
    End Property

    Public ReadOnly Property zControlSimulation As String
        Get
        End Get
    End Property

    Public ReadOnly Property ZeroFlowLimit As String
        Get
        End Get
    End Property

    Public ReadOnly Property ZeroFlowLimitDescription As String
        Get
        End Get
    End Property

    Public ReadOnly Property ZeroFlowsAreCurrentlyHiddenAndYourAirwayMayNotRemainVisible As String
        Get
        End Get
    End Property

    Public ReadOnly Property ZeroFlowsHidden As String
        Get
        End Get
    End Property

    Public ReadOnly Property zoomSteps As String
        Get
        End Get
    End Property

    Public ReadOnly Property zPressueRelative As String
        Get
        End Get
    End Property

    Public ReadOnly Property zPressureBarometric As String
        Get
        End Get
    End Property

    Public ReadOnly Property zPressureDifferential As String
        Get
        End Get
    End Property

    Public ReadOnly Property zRelativeHumidity As String
        Get
        End Get
    End Property

    Public ReadOnly Property zTemperatureDryBulb As String
        Get
        End Get
    End Property

    Public ReadOnly Property zTemperatureWetBulb As String
        Get
        End Get
    End Property

    Public ReadOnly Property zTransferErrorDemand As String
        Get
        End Get
    End Property

    Public ReadOnly Property zVolumetricFreshAir As String
        Get
        End Get
    End Property

End Module
End Namespace


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "15.9.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        ''' <summary>
        ''' Created once when the type initialises; Synchronized wraps it so settings reads and
        ''' writes from several threads are serialised, and every caller shares this one object.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    ''' <summary>
    ''' Shared flag that keeps the shutdown handler from being attached more than once per process.
    ''' </summary>
    Private Shared addedHandler As Boolean

    ''' <summary>
    ''' Dedicated lock target for guarding addedHandler, so no outside code can take the same lock.
    ''' </summary>
    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        ' Saving happens only when the application-level flag is on; otherwise values changed at
        ' run time are not persisted at exit.
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               ' The first test skips the lock on every later access once the handler exists. The
               ' second test, inside the lock, stops two threads that both passed the first test
               ' from each adding a handler, which would save twice at shutdown.
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            ' Attaching the handler before setting the flag means another thread
                            ' can only see the flag true once the handler is attached.
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                ' The same instance is returned in every build; builds without the Windows Forms
                ' type attach no shutdown handler.
                Return defaultInstance
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    ''' <summary>
    ''' HideModuleName lets code write My.Settings rather than qualifying with the module name.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.QualaTro.My.MySettings
            Get
                ' Goes through Default rather than the field so the auto-save handler is attached
                ' on first use.
                Return Global.QualaTro.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
