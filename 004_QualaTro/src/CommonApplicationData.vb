Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports System.Security

''' <summary>
''' Common application data class
''' </summary>
''' <remarks>
''' Allows standard access to company and application folder data.
''' </remarks>
Public Class CommonApplicationData

#Region "Private vars"

    Private applicationFolderName As String
    Private companyFolderName As String

    ''' <summary>
    ''' The enum member is fully qualified so that it is not confused with this class, which has the
    ''' same name. Because the field is Shared ReadOnly, the path is read once per process and
    ''' shared by all instances.
    ''' </summary>
    Private Shared ReadOnly commonAppDataPath As String = Environment.GetFolderPath(Environment.SpecialFolder. _
                                                                                CommonApplicationData)

#End Region


#Region "Initialization"


    Public Sub New(companyFolder As String, applicationFolder As String)
    End Sub


    ''' <summary>
    ''' The allUsers flag is passed through to CreateFolders, which decides how the company and
    ''' application folders are set up.
    ''' </summary>
    Public Sub New(companyFolder As String, applicationFolder As String, allUsers As Boolean)
    End Sub


    Private Sub CreateFolders(allUsers As Boolean)
    End Sub

#End Region


#Region "Accessors"

    ''' <summary>
    ''' Common application data and modificable application folder
    ''' </summary>
    Public ReadOnly Property ApplicationFolderPath As String
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Common application data and company folder
    ''' </summary>
    Public ReadOnly Property CompanyFolderPath As String
        Get
            Return Nothing
        End Get
    End Property

    Public Overrides Function ToString() As String
    End Function

#End Region

End Class
