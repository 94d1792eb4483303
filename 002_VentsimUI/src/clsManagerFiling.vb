Imports VentsimObjects
Imports QualaTro
Imports System.Drawing
Imports System.Math
Imports System.IO
Imports System.Data.OleDb
Imports System.Threading
Imports System.Text
Imports Newtonsoft.Json
Imports NLog

''' <summary>
''' Methods for save/load templates for presets.
''' </summary>
''' <remarks></remarks>
Public Class clsManagerFiling

    ''' <summary>
    ''' Shared, so every instance writes through one logger named after this class.
    ''' </summary>
    Private Shared _logger As NLog.Logger = LogManager.GetCurrentClassLogger()

    ''' <summary>
    ''' Public field with no initialiser. It holds the default LockFileType until something assigns
    ''' it.
    ''' </summary>
    Public lockFile As LockFileType


#Region "Saving Templates"

    ''' <summary>
    ''' Save template dialog
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function TemplateSaveDialog(ByVal template As TypeTemplate) As String
        ' Returns Nothing rather than a file name. In Visual Basic, Nothing = "" evaluates True,
        ' so callers comparing with an empty string see no selection.
        Return Nothing

    End Function

    ''' <summary>
    ''' Save template to file. Saves template to the path location in
    ''' </summary>
    ''' <param name="fileName">Path to file and file name.</param>
    ''' <param name="templateCode">Refers to the types of things to save from template class. 0 is everything. Should cross reference this.</param>
    ''' <remarks></remarks>
    Sub TemplateSave(ByVal fileName As String, ByVal templateCode As Long)

        End Sub
#End Region

#Region "ActivityLogging"

#End Region

#Region "Auto/Temp/Backup Saving"

    ''' <summary>
    ''' Empty body, so calling it has no effect.
    ''' </summary>
    Friend Sub RunAutoSave()
    End Sub

    ''' <summary>
    ''' Save temp file name
    ''' </summary>
    ''' <param name="newFileName"></param>
    ''' <remarks></remarks>
    Public Sub SaveTempFile(ByVal newFileName As String)
    End Sub

    ''' <summary>
    ''' Save backup file - multi-thread.
    ''' </summary>
    ''' <param name="multiThread">Set false if saving on the main thread.</param>
    ''' <remarks></remarks>
    Public Sub SaveBackupFile(ByVal multiThread As Boolean)
    End Sub

    ''' <summary>
    ''' Always True, so backups are never refused on these grounds.
    ''' </summary>
    Private Function CanSaveBackup() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Save backup file to zip file - multi-thread
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SaveArchiveFIle(ByVal multiThread As Boolean)

    End Sub
#End Region

#Region "File Loading"

    ''' <summary>
    ''' Save your file dialogue
    ''' </summary>
    ''' <param name="fileName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SaveFileDialog(ByVal fileName As String) As String
        ' Returns Nothing, which compares equal to "" in Visual Basic string comparison.
        Return Nothing
    End Function

#End Region

#Region "Delete File"

    ''' <summary>
    ''' Always True, whether or not fileName exists or is Nothing.
    ''' </summary>
    Public Function DeleteFile(ByVal fileName As String) As Boolean
        Return True
    End Function

#End Region

#Region "Filing"




#Region "Save Operations"

    ''' <summary>
    ''' If autoSave is True, file will not save to log, or set the title of the window to Title filename. Main save style.
    ''' </summary>
    ''' <param name="fileName">self-explanatory</param>
    ''' <param name="autoSave">Indicate whether the filename is autosave or not</param>
    ''' <param name="SaveDialog"></param>
    ''' <param name="addrecent">Add to recent file list or not</param>
    ''' <param name="eventdata">True (default) - All data. False, lightwieght file (for batch)</param>
    ''' <param name="lock">Lock the file or not, save frequently</param>
    ''' <param name="currentStageOnly">Save only the current stage</param>
    ''' <returns>Whether the file has been saved successfully or not.</returns>
    ''' <remarks></remarks>
    Public Function Save(ByVal fileName As String, ByVal autoSave As Boolean, Optional ByVal SaveDialog As Boolean = True, Optional ByVal addrecent As Boolean = True, Optional ByVal eventdata As Boolean = True, Optional ByVal lock As Boolean = True, Optional ByVal currentStageOnly As Boolean = False, Optional ByVal withoutReferences As Boolean = False) As Global.Microsoft.VisualBasic.MsgBoxResult

        ' Nothing converts to MsgBoxResult value 0, which matches none of the named members. A
        ' test against Ok or Yes is therefore False for every call.
        Return Nothing

    End Function

#End Region

    ''' <summary>
    ''' Empty body, so the recent file list is not changed.
    ''' </summary>
    Public Sub AddRecentFile(ByVal fileName As String)
    End Sub

    ''' <summary>
    ''' Returns Nothing for any name, including an empty one.
    ''' </summary>
    Public Function TruncateFileName(ByVal name As String) As String
        Return Nothing

    End Function

    ''' <summary>
    ''' Returns Nothing, so the icon path compares equal to "".
    ''' </summary>
    Public Function GetIconFileName() As String
        Return Nothing

    End Function

#End Region

#Region "Open Dialog Box"
    ''' <summary>
    ''' Open a Ventsim file dialog.
    ''' </summary>
    ''' <param name="pathName"></param>
    ''' <param name="multiSelect"></param>
    ''' <param name="title"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function OpenFileDialog(Optional ByVal pathName As String = "", Optional ByVal multiSelect As Boolean = False, Optional ByVal title As String = "") As String()
        ' Returns Nothing, not an empty array. A For Each over the result throws
        ' NullReferenceException.
        Return Nothing

    End Function
    ''' <summary>
    ''' Returns Nothing, never a selected workbook path.
    ''' </summary>
    Public Function OpenFileDialogXLSString() As String
        Return Nothing

    End Function

    ''' <summary>
    ''' Returns Nothing for every call.
    ''' </summary>
    Public Function SaveFileDialogMulti() As String
        Return Nothing

    End Function
    ''' <summary>
    ''' Returns Nothing for every call.
    ''' </summary>
    Public Function SaveFileDialogXLS() As String
        Return Nothing

    End Function

    Public Function OpenFileType(ByVal FileTypes() As String, ByVal FileDesc() As String, ByVal openTitle As String) As String()

        ' Returns Nothing. FileTypes, FileDesc and openTitle are not read, so mismatched array
        ' lengths make no difference.
        Return Nothing

    End Function

#End Region

#Region "Link/Inherit File"
    ''' <summary>
    ''' Always True for any fileName.
    ''' </summary>
    Public Function LinkUpdate(ByVal fileName As String) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Always True.
    ''' </summary>
    Public Function InheritFile() As Boolean
        Return True
    End Function
#End Region

    Public Function CheckSave(ByVal FileName As String) As Global.Microsoft.VisualBasic.MsgBoxResult

        ' Converts to MsgBoxResult 0, so no named choice such as Cancel is ever matched.
        Return Nothing
    End Function
    ''' <summary>
    ''' Checks whether the current file is the same as the checksum in the passed file
    ''' </summary>
    ''' <param name="Filename"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FileCompare(ByVal Filename As String) As Boolean
        ' Always True, meaning the current model is reported as matching the checksum for any
        ' file.
        Return True
    End Function

#Region "Load Template"

    ''' <summary>
    ''' Grab the properties from the VentSimTemplate.xml file and use it to update the 
    ''' </summary>
    ''' <remarks>Returns true is load is successful</remarks>
    Public Function TemplateLoader(ByVal FileName As String, ByVal updateMessage As Boolean) As Boolean
        ' True for any FileName, including one that does not exist, and updateMessage is not read.
        Return True
    End Function

    ''' <summary>
    ''' Convert a structure into a string
    ''' </summary>
    ''' <param name="template"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function TypeTemplateToString(ByRef template As TypeTemplate) As String
        ' Returns Nothing, and the ByRef template is left as passed.
        Return Nothing
    End Function

#End Region

#Region "Document Setup"

    Public Function DoTemplateLoad(ByVal FileName As String, ByRef loadedItems As TypeTemplate, ByRef fileNote As String) As VentSimModel
        ' Returns Nothing, and the ByRef loadedItems and fileNote are not assigned.
        Return Nothing
    End Function
#End Region


    ''' <summary>
    ''' Get the examples folder for CFD (ducts)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetExampleFolder() As String
        ' Returns Nothing, so path combinations built on this start from an empty value.
        Return Nothing
    End Function

    Function GetTextFileDelimiter(ByVal fileName As String, Optional ByVal encode As Encoding = Nothing) As String

        ' Returns Nothing for any file. When encode is omitted it stays Nothing and is not read.
        Return Nothing

    End Function

#Region "New FIle"
    ''' <summary>
    ''' Empty body, and update is not read.
    ''' </summary>
    Public Sub NewFile(Optional ByVal update As Boolean = True)
    End Sub

#End Region

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub RefreshDisplay()
    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub SetModelGeometries()
    End Sub

    ''' <summary>
    ''' Empty body, and loadedPresets is left as passed.
    ''' </summary>
    Public Sub CleanUpAirTypeColors(ByRef loadedPresets As Presets)
    End Sub

    Public Function FileSaveDefaults(ByVal FileName As String, ByVal makeNew As Boolean) As Boolean
        ' Always True, whether or not makeNew is set.
        Return True
    End Function
    Public Function FileLoadDefaults(Optional ByVal UnitsOnly As Boolean = False) As Boolean

        ' Always True, whether or not UnitsOnly is set.
        Return True

    End Function

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub RestoreDefaults()

    End Sub

    ''' <summary>
    ''' Set default screen settings for form
    ''' </summary>
    ''' <param name="screensetType"></param>
    ''' <param name="viewNo"></param>
    ''' <param name="formNumber"></param>
    Public Function ScreenSet(ByVal screensetType As ScreenSetType, ByVal viewNo As Integer, ByVal formNumber As Integer, Optional ByVal screenUpdate As Boolean = False) As Boolean

        ' Always True, and none of the screen, view or form arguments are read.
        Return True
    End Function

    ''' <summary>
    ''' Change shock/blast naming
    ''' </summary>
    Sub ChangeShockName()

    End Sub

    ''' <summary>
    ''' Check the rock preset temperatures and gradients
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CheckRockPresetTemperaturesAndGradients(Optional ByVal ForDefaults As Boolean = False)

    End Sub

    ''' <summary>
    ''' Get the format of the column headings in the duct file.
    ''' </summary>
    ''' <param name="stringSplit">String split of the column headings. Length of array is the number of columns</param>
    ''' <returns>Returns an object of the column format. Contains pairs for each quantity type</returns>
    ''' <remarks></remarks>
    Function GetColumnFormat(ByVal stringSplit() As String) As typeColumnPoint

        ' Returns Nothing for any heading array, including an empty one.
        Return Nothing
    End Function

    Public Function GetXMLDataset(ByVal filename As String, ByVal sqlArg As String, ByVal table As String, ByVal action As enumSQLActions, Optional sqlArgs() As String = Nothing) As DataSet
        ' Returns Nothing, and none of filename, sqlArg, table, action or sqlArgs are read.
        Return Nothing
            End Function

    ''' <summary>
    ''' Execute SQL and get DataSet object. Have to pass the Access format, realise adoconnectionstring has to be turned into sqlconnectionstring.
    ''' Does parameterised SQL arguments
    ''' </summary>
    ''' <param name="file"></param>
    ''' <param name="sql"></param>
    ''' <param name="tableSource"></param>
    ''' <param name="action"></param>
    ''' <param name="returnDataSet"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ExecuteSQLAccess(ByVal file As String, ByVal sql As String, ByVal tableSource As String, ByVal action As enumSQLActions, Optional ByRef returnDataSet As DataSet = Nothing) As VentsimResult
        ' Returns Nothing, and the ByRef returnDataSet is not assigned.
        Return Nothing
    End Function

    ''' <summary>
    ''' !!! Note this is a general SQL frame for pushing selected parameters. Scales poorly. 
    ''' </summary>
    ''' <param name="file"></param>
    ''' <param name="sql"></param>
    ''' <param name="tableSource"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ExecuteSQLUpdateOnly(ByVal file As String, ByVal sql() As String, ByVal tableSource() As String) As VentsimResult
        ' Returns Nothing for any number of statements, including when sql and tableSource differ
        ' in length.
        Return Nothing
    End Function

    ''' <summary>
    ''' !!! Note this is a general SQL frame for pushing selected parameters. Scales poorly.
    ''' Can use for UPDATE or INSERT SQL, not SELECT
    ''' </summary>
    ''' <param name="file"></param>
    ''' <param name="sql"></param>
    ''' <param name="tableSource"></param>
    ''' <param name="returnDataSet"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ExecuteSQLAccess(ByVal file As String, ByVal sql() As String, ByVal tableSource() As String, ByVal action As enumSQLActions, ByRef returnDataSet As DataSet) As VentsimResult
        ' Returns Nothing, and returnDataSet keeps the value the caller passed in.
        Return Nothing
    End Function

End Class
