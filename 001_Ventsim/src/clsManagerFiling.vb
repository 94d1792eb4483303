Option Strict On
Option Explicit On

Imports System.IO
Imports System.Text
Imports QualaTro
Imports VentsimObjects


''' <summary>
''' File lists, lock state and memory counters are instance fields, so two instances keep separate
''' locks and load timings.
''' </summary>
Public Class clsManagerFiling

    'Form Filing
    Public inheritFileName As String                'filename passed to scenario

    Dim fileList() As String
    Dim fileFound As Boolean

    Dim singleStreamReader As IO.StreamReader                               'Single stream reader instance

    'Structure used to lock files
    Structure LockFileType
        ''' <summary>
        ''' Private to the structure, so only lock, unlock and setCurrent can read or change it.
        ''' </summary>
        Private pLockFilename As String             'Lock file name
        Private pCurrentFilename As String          'Current file name to save
        ''' <summary>
        ''' Public stream reference. Copying the structure copies the reference, not the stream, so
        ''' closing it through one copy affects every copy.
        ''' </summary>
        Public lockFileObject As FileStream         'File stream object of the file

        ''' <summary>
        ''' Body is empty, so lockFileObject is left as it is after this call.
        ''' </summary>
        Sub dispose()
        End Sub
        Function lock(ByVal fileName As String, Optional ByVal verbose As Boolean = True) As Boolean
            Return True
        End Function

        Function unlock(ByVal fileName As String, Optional ByVal verbose As Boolean = True) As Boolean
            Return True
        End Function

        'Check filename against current file name
        Function isCurrentLoadedFile(ByVal fileName As String) As Boolean
            Return True
        End Function

        'Read only check onto file
        Function isReadOnlyLocked(ByVal fileName As String) As Boolean
            Return True
        End Function
        'Set the current load file name
        Sub setCurrent(ByVal filename As String, ByVal permanentLock As Boolean)
        End Sub
        'Determine if the file is locked
        Function IsFileLocked(ByVal fileName As String) As PublicEnums.locks
            ' Nothing converts to whichever PublicEnums.locks member has the value 0, for every
            ' file name.
            Return Nothing
        End Function
    End Structure

    ''' <summary>
    ''' lockFile and tempFile are separate structure values. Passing either one ByVal copies it, so
    ''' setCurrent on the copy leaves this field unchanged. Both copies still refer to the same
    ''' lockFileObject stream.
    ''' </summary>
    Public lockFile As LockFileType
    Public tempFile As LockFileType

    'Memory Manager

    Private preMemoryFree As Double                                                         'memory free 1 (premem) used for comparing the next 2 values
    Private postMemoryFree As Double                                                        'memory free 2 (postmem) used for comparing the next
    Private preloadingData As Boolean                                                       'if we are preloading data into array or not
    Private checkMemory As Boolean                                                          'check or don't check memory
    Private memoryErrorDLG As dlgError                                                      'error dialogue
    Public secondsToLoad As Double                                                          'seconds it takes to load an item
    Private loadTime As DateTime                                                            'time it takes to laod the file

    ''' <summary>
    ''' Obtains the file used to temporarily store data
    ''' </summary>
    Function GetTempFileName() As String
        ' A null string, not "". Path.Combine or File operations given it throw
        ' ArgumentNullException.
        Return Nothing
    End Function

#Region "Temporary Storage Files"


    ''' <summary>
    ''' Temporary backup file
    ''' </summary>
    Function TempBackupStore() As String
        Return Nothing
    End Function

    ''' <summary>
    ''' Temporary inherit function
    ''' </summary>
    Function TempInherit() As String
        Return Nothing
    End Function

#End Region


    'File Operations

    ''' <summary>
    ''' Subroutine which asks user to save a single airway template to file
    ''' </summary>
    Function TemplateSaveDialog(template As TypeTemplate) As String
        ' Returns Nothing. The VB = operator and String.IsNullOrEmpty treat it as empty, while
        ' reading .Length throws.
        Return Nothing

    End Function

    ''' <summary>
    ''' Determines if we can inherit or not from a file.
    ''' </summary>
    ''' <param name="fileName">Name of the file</param>
    ''' <param name="fileLength">Length of the file</param>
    Friend Function CanInheritFile(ByVal fileName As String, ByVal fileLength As Long) As Boolean
        ' True for any name and length, including a zero-length file.
        Return True
    End Function

    ''' <summary>
    ''' Loads a template for inheriting and channel dimensions
    ''' </summary>
    ''' <param name="selection">Selected values to load</param>
    ''' <param name="filename">Filename for which the channels are saved from</param>
    Private Function LoadTemplate(ByRef selection As List(Of dataValue), ByVal filename As String) As Boolean
        ' selection is ByRef but left as passed; True is reported whatever the file holds.
        Return True
    End Function

    ''' <summary>
    ''' merge has no effect; the result is True.
    ''' </summary>
    Public Function Inherit(ByVal selection As List(Of dataValue), ByVal merge As Boolean) As Boolean
        Return True
    End Function

    Friend Sub UpdateFileState()
    End Sub

    'Save file modifed from the original project but with an autosave name 
    Public Sub SaveTempFile(ByVal newFileName As String)
    End Sub

    ''' <summary>
    ''' Saves a backup of the current file and does not change the compare file 
    ''' </summary>
    ''' <param name="multiThread">Use a multi-thread save to save a backup of the file</param>
    Public Sub SaveBackupFile(ByVal multiThread As Boolean)
    End Sub

    ''' <summary>
    ''' True with no conditions, so callers never skip a backup on its account.
    ''' </summary>
    Private Function IsBackupAllowed() As Boolean
        Return True
    End Function

    Public Sub SaveArchiveFIle(ByVal multiThread As Boolean)
    End Sub

    ''' <summary>
    ''' Opens a common dialog as a save file dialog
    ''' </summary>
    ''' <remarks>fileName only used to define the saved name</remarks>
    Function SaveFileDialog(ByVal fileName As String) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' Reports True without touching the file, so a True result does not show that the file is
    ''' gone.
    ''' </summary>
    Function DeleteFile(ByVal fileName As String) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Saves data into a file
    ''' </summary>
    ''' <param name="fileName">New filename</param>
    ''' <param name="autoSave">Save file called from an autosave routine</param>
    ''' <param name="SaveDialog">Save file needs to save a dialog box</param>
    ''' <param name="addrecent">Save file needs to update recently saved file</param>
    ''' <param name="eventdata">Save file needs to save event data (Events, Pollution, Cross ventilation.)</param>
    ''' <param name="lock">Save file needs to save a file lock</param>
    Function Save(ByVal fileName As String, ByVal autoSave As Boolean, Optional ByVal SaveDialog As Boolean = True, Optional ByVal addrecent As Boolean = True, Optional ByVal eventdata As Boolean = True, Optional ByVal lock As Boolean = True) As MsgBoxResult
        ' Nothing converts to MsgBoxResult value 0, which matches no member, since Ok starts at 1.
        ' A Select Case on Ok, Cancel, Yes or No falls through to Case Else.
        Return Nothing
    End Function

#Region "Recent File List Operations"

    Public Sub AddRecentFile(ByVal fileName As String)
    End Sub

#End Region


#Region "Open File Dialog"

    ''' <summary>
    ''' Sets the recent files listing
    ''' </summary>
    Sub SetRecentFiles()
    End Sub

    'Converts a filename into the extension lowercase
    Private Function ConvertExtension(ByVal fileName As String) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' A null array, not an empty one. For Each over it or reading Length throws, whatever pathName
    ''' or multiSelect are.
    ''' </summary>
    Function OpenFileDialog(Optional ByVal pathName As String = "", Optional ByVal multiSelect As Boolean = False) As String()
        Return Nothing
    End Function


    Function OpenFileDialogXLSString() As String

        Return Nothing
    End Function

    Function SaveFileDialogMulti() As String
        Return Nothing
    End Function

    Function SaveFileDialogXLS() As String
        Return Nothing
    End Function
    ''' <summary>
    ''' True for every call; no file choice is made here.
    ''' </summary>
    Function OpenFileDialogTXT() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Opens a file type based on searched arguments
    ''' </summary>
    Function OpenFileType(ByVal FileTypes() As String, ByVal FileDesc() As String, ByVal openTitle As String) As String()
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the link for a file
    ''' </summary>
    ''' <param name="fileName">Name of linked file that needs updating</param>
    Function LinkUpdate(ByVal fileName As String) As Boolean

        ' True whatever fileName is, including Nothing.
        Return True
    End Function
#End Region

    Public Function InheritFile() As Boolean
        Return True
    End Function

#Region "Save File Checking"

    ''' <summary>
    ''' Check if a file has been saved before closing
    ''' </summary>
    ''' <param name="FileName">Used to check the file to see if we have the same name</param>
    Function CheckSave(ByVal FileName As String) As MsgBoxResult
        ' Same as Save: the value 0 is not a MsgBoxResult member, so no Yes, No or Cancel branch
        ' in the caller is taken.
        Return Nothing
    End Function

    ''' <summary>
    ''' Checks the current model against a file
    ''' </summary>
    ''' <param name="Filename">File to compare the current model against</param>
    Function FileCompare(ByVal Filename As String) As Boolean
        ' True for any Filename, so the model is always reported as matching the file.
        Return True
    End Function

#End Region

#Region "Template loading"
    ''' <summary>
    ''' Loads the template data from file
    ''' </summary>
    ''' <param name="FileName">Filename and location to load default data files from</param>
    ''' <param name="updateMessage">Update a dialog if it comes up.</param>
    ''' <returns>Success of loading template</returns>
    Function TemplateLoader(ByVal FileName As String, ByVal updateMessage As Boolean) As Boolean

        ' updateMessage has no effect; loading is reported as successful.
        Return True
    End Function
    ''' <summary>
    ''' Changes any template into a string.
    ''' </summary>
    ''' <param name="template">Template to be saved into a string</param>
    ''' <returns>Template returned string</returns>
    Function TypeTemplateToString(ByRef template As TypeTemplate) As String
        ' template is ByRef but unchanged here.
        Return Nothing
    End Function

    ''' <summary>
    ''' message is ByRef but not set, so the caller sees the text it passed in.
    ''' </summary>
    Friend Function LoadTemplateModel(ByVal fileName As String, ByRef template As TypeTemplate, ByRef message As String) As VentSimModel
        Return Nothing
    End Function

#End Region

    Public Function GetExampleFolder() As String
        Return Nothing
    End Function

    ''' <summary>
    ''' True even when FileNames is Nothing, so success does not mean a file was read.
    ''' </summary>
    Public Function Open(ByVal startIndex As Integer, Optional ByVal FileNames() As String = Nothing, Optional ByVal noFileRecent As Boolean = False, Optional ByVal pathName As String = "", Optional ByVal merge As Boolean = False, Optional ByVal autorecover As Boolean = False) As Boolean
        Return True
    End Function

    Public Sub PrepRAFrm()
    End Sub

#Region "Reading in Airways"

    Private Function ReadAirwayLine(ByVal index As Integer, ByVal line As String, ByVal merge As Boolean) As Boolean
        Return True
    End Function

#End Region

    Public Sub ClearfanDatabase()

    End Sub

#Region "New function modules"
    ''' <summary>
    ''' Gets the delimiter for the text file
    ''' </summary>
    ''' <param name="fileName">Filename of the project file</param>
    ''' <param name="encode">Encode of the current file</param>
    Function GetTextFileDelimiter(ByVal fileName As String, Optional ByVal encode As System.Text.Encoding = Nothing) As String
        ' encode defaults to Nothing. The delimiter returned is Nothing for every file.
        Return Nothing
    End Function


#End Region

#Region "New File Subroutines"

    Public Sub NewFile(Optional ByVal update As Boolean = True)

    End Sub

#End Region

    Public Sub RefreshDisplay()
    End Sub

    Public Sub SetModelGeometries()
    End Sub

#Region "Object Colors"

    Public Sub CleanUpAirTypeColors(ByRef loadedPresets As Presets)
    End Sub

#End Region

#Region "Default Settings File"

    Public Function FileSaveDefaults(ByVal FileName As String) As Boolean
        Return True
    End Function

    Public Function FileLoadDefaults4(Optional ByVal UnitsOnly As Boolean = False) As Boolean
        ' UnitsOnly has no effect on the result.
        Return True
    End Function

#End Region

#Region "Spreadsheet import and export"

    Public Function PutSpreadsheetString() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Checks to ensure there is not an instance of an app already running in the taskbar.
    ''' </summary>
    Public Function CheckInstanceOfApp() As Boolean
        ' True in every case, so callers never see another instance reported.
        Return True
    End Function

    ''' <summary>
    ''' Gets the easy to read version of the spreadsheet import and export
    ''' </summary>
    Function GetSpreadSheetDisplayString() As String
        Return Nothing
    End Function

#End Region

    Public Sub UniqueRecalcCheck()

    End Sub

#Region "Memory Airway Indexes"

    'Memory Airways (if the memory is full for airway we can destroy)
    Public Sub MemoryAirways()
    End Sub
#End Region


#Region "RestoreDefaults"

    ''' <summary>
    ''' Restore defaults for the settings options.
    ''' </summary>
    Public Sub RestoreDefaults()

    End Sub


#End Region


#Region "Get Column Format "

    Function GetColumnFormat(ByVal stringSplit() As String) As typeColumnPoint
        Return Nothing
    End Function
#End Region

#Region "Manage changes"
    ''' <summary>
    ''' Screen set enumerator. Used to change the view of the user forms
    ''' </summary>
    Enum ScreenSetType
        ''' <summary>
        ''' Members take values by position: DefaultView = 0 up to Custom = 6. Inserting or
        ''' reordering a member changes the number of every later view wherever these values are
        ''' kept as integers.
        ''' </summary>
        DefaultView
        TopView
        FrontView
        isoView
        EWView
        NSView
        Custom
    End Enum

    ''' <summary>
    ''' Set the screen settings for the user forms.
    ''' </summary>
    ''' <param name="screensetType">Screensettype to set the screen form to</param>
    ''' <param name="viewNo">View number contained in the scene view</param>
    ''' <param name="formNumber">Form to set the screenset to</param>
    ''' <param name="screenUpdate">User is updating screen</param>
    Function ScreenSet(ByVal screensetType As ScreenSetType, ByVal viewNo As Integer, ByVal formNumber As Integer, Optional ByVal screenUpdate As Boolean = False) As Boolean
        Return True
    End Function

    Public Sub ChangeShockName()
    End Sub


#End Region


    Public Function GetXMLDataset(ByVal filename As String, ByVal sqlArg As String, ByVal table As String, ByVal action As PublicEnums.enumSQLActions, Optional ByVal sqlArgs() As String = Nothing) As System.Data.DataSet
        ' A null DataSet; reading its Tables throws NullReferenceException.
        Return Nothing
    End Function


#Region "SQL Loading"

    ''' <summary>
    ''' Executes SQL in general as a file to access
    ''' </summary>
    ''' <param name="file">File to be accessed by the SQL command</param>
    ''' <param name="sql">SQL command to be used to access the data</param>
    ''' <param name="tableSource">Table that is being asserted</param>
    ''' <param name="action">Action that is being used to access the file (Update, select)</param>
    ''' <param name="returnDataSet">Return dataset</param>
    Function ExecuteSQLAccess(ByVal file As String, ByVal sql As String, ByVal tableSource As String, ByVal action As PublicEnums.enumSQLActions, Optional ByRef returnDataSet As DataSet = Nothing) As VentsimResult
        ' returnDataSet is ByRef but never assigned, so it stays Nothing when omitted.
        Return Nothing
    End Function

    ''' <summary>
    ''' Executes SQL access for multiple commands
    ''' </summary>
    ''' <param name="file">File to be accessed</param>
    ''' <param name="sql">SQL commands to be written for access to the file</param>
    ''' <param name="tableSource">Tables that they are being sourced from</param>
    ''' <param name="action">Action based on the commands to be taken </param>
    ''' <param name="returnDataSet">Return dataset if required.</param>
    Function ExecuteSQLAccess(ByVal file As String, ByVal sql() As String, ByVal tableSource() As String, ByVal action As PublicEnums.enumSQLActions, ByRef returnDataSet As DataSet) As VentsimResult
        ' Unlike the single command overload, returnDataSet is required here, yet it is not
        ' assigned either.
        Return Nothing
    End Function

#End Region

#Region "Copy Data into the library"
    Public Sub CopyDataToGraphicsDLL()
    End Sub
#End Region


    ''' <summary>
    ''' All three Doubles start at 0.0 in a new value.
    ''' </summary>
    Private Structure DoubleTriple
        Dim First As Double
        Dim Second As Double
        Dim Third As Double
    End Structure

#Region "Post model loading"
    ''' <summary>
    ''' Generate the operations after the model has been loaded.
    ''' </summary>
    ''' <param name="merge">Merge model with the data</param>
    ''' <param name="startIndex">Start index of the load current model routine</param>
    ''' <param name="fileName">File name that is being used to update</param>
    ''' <param name="noFileRecent">No file recent data</param>
    Function PostModelLoad(ByVal merge As Boolean, ByVal startIndex As Integer, ByVal fileName As String, ByVal noFileRecent As Boolean, ByVal autoRecover As Boolean) As Boolean
        ' Reports True for every merge, file and autoRecover setting.
        Return True
    End Function
#End Region


End Class
