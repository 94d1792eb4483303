Imports VentsimObjects
Imports NLog
Imports Patch
Imports RAClientDLL
Imports VentsimSimulation
Imports VentsimObjects.Objects
Imports QualaTro
Imports System.Runtime.Serialization.Formatters.Binary
Imports VentsimSimulation.DataCaptureProcs
Imports VentsimData
Imports VentDuct
Imports ZalnorexLicensing
Imports VentsimSimulation.DisplayText
Imports VentsimUI.General
Imports VentsimGraph
Imports ceometric.ZalnorexExtensions
Imports System.Drawing.Drawing2D

''' <summary>
''' class that handles loading ventsim files
''' </summary>
Public Class VentsimFileLoader

    ''' <summary>
    ''' a list of files that failed to load
    ''' </summary>
    Private _failedFileNames As List(Of String)

    ''' <summary>
    ''' a list of files that are not authorised to be loaded
    ''' </summary>
    Private _unAuthorizedFiles As List(Of String)

    ''' <summary>
    ''' The local logger class
    ''' </summary>
    Private Shared logger As Logger = LogManager.GetCurrentClassLogger()

    ''' <summary>
    ''' A Boolean field starts as False until something assigns it.
    ''' </summary>
    Private changedModelName As Boolean

    ''' <summary>
    ''' A String second argument picks this overload, and a String array picks the other one.
    ''' </summary>
    Public Function Open(ByVal startIndex As Integer, ByVal fileName As String, Optional ByVal demoModel As Boolean = False, Optional ByVal autorecover As Boolean = False) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' A call that gives only startIndex resolves to this overload, because the other one requires
    ''' a file name.
    ''' </summary>
    Public Function Open(ByVal startIndex As Integer, Optional ByVal fileNames() As String = Nothing,
                         Optional ByVal demoModel As Boolean = False, Optional ByVal pathName As String = "", Optional ByVal autorecover As Boolean = False) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' fileNames is ByRef, so the caller's variable can come back holding a different array,
    ''' including when Nothing was passed in.
    ''' </summary>
    Private Function SelectFiles(ByRef fileNames As String(), ByVal pathName As String, ByVal demoModel As Boolean, ByVal autorecover As Boolean) As Boolean
        Return True
    End Function

    Private Function CheckFilesAuthorised(ByVal fileNames As String()) As Boolean
        Return True
    End Function

    Private Sub AddFailedFile(ByVal fileName As String)
    End Sub

    ''' <summary>
    ''' Shared, so neither this nor FinishLoad can touch the failed or unauthorised file lists of a
    ''' loader instance.
    ''' </summary>
    Private Shared Sub PrepareLoad()
    End Sub

    Private Shared Sub FinishLoad()
    End Sub

    ''' <summary>
    ''' Works on a whole array of names and takes a merge flag, while LoadFile takes a single name
    ''' together with a startIndex.
    ''' </summary>
    Private Function LoadFiles(ByVal fileNames As String(), ByVal demoModel As Boolean, ByVal autorecover As Boolean, ByVal merge As Boolean) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Takes only a file name, with none of the demoModel, autorecover or merge flags the other
    ''' loaders take.
    ''' </summary>
    Private Sub LoadSampleFile(ByVal fileName As String)
    End Sub

    Private Function LoadFile(ByVal startIndex As Integer, ByVal fileName As String, ByVal demoModel As Boolean, ByVal autorecover As Boolean, ByVal merge As Boolean) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' resolvedName is ByRef, so this method can hand a name back to the caller as well as its
    ''' Boolean result.
    ''' </summary>
    Private Function ResolveFileName(ByVal fileName As String, ByRef resolvedName As String) As Boolean
        Return True
    End Function

    Private Function LoadVentsFile(ByVal fileName As String, ByVal demoModel As Boolean, ByVal autorecover As Boolean) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' keepSettings can be left out, and then it is False.
    ''' </summary>
    Private Function MergeModel(ByVal model As VentSimModel, ByVal fileName As String, Optional ByVal keepSettings As Boolean = False) As Boolean
        Return False
    End Function

    Private Function ValidateModel(ByVal model As VentSimModel) As Boolean
        Return False
    End Function

    Private Function IsValidFile(ByVal fileName As String) As Boolean
        Return True
    End Function

    Private Function CanLoad() As Boolean
        Return True
    End Function

    Private Function CheckSaveChanges(ByVal demoModel As Boolean, ByVal autorecover As Boolean) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' The second parameter is a VentSimModel, not an EventArgs, so this can only be attached to a
    ''' delegate or event with that shape.
    ''' </summary>
    Private Sub Model_Loaded(ByVal sender As Object, ByVal model As VentSimModel)
    End Sub

    Private Sub ApplyModelSettings(ByVal model As VentSimModel)
    End Sub

    Private Sub UpdateModelReferences(ByVal model As VentSimModel)
    End Sub

    Private Sub RefreshAfterLoad()
    End Sub

    Private Function ConfirmLoad(ByVal demoModel As Boolean, ByVal autorecover As Boolean) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Takes the set type together with the current cross-section and stage indexes as plain
    ''' Integers.
    ''' </summary>
    Private Sub SetScreenSettings(ByVal setType As ScreenSetType, ByVal currentCrosssection As Integer, ByVal currentStage As Integer)
    End Sub

    Private Sub ResetRenderControl(ByVal control As RenderControl)
    End Sub

End Class
