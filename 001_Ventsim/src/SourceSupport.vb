' The shared state and helpers the data source dialogs (frmSourceText, frmSourceAccess) use.

''' <summary>
''' The data the current source works on: its grid and its program id.
''' </summary>
Public Module dataContainer
    Public grid As DataTable
    Public progID As String = ""
End Module

''' <summary>
''' Dialog actions shared by the source dialogs.
''' </summary>
Public Class Global_Vars

    ''' <summary>
    ''' Shows the dataset table (dataContainer.grid) in a window owned by owner.
    ''' </summary>
    Public Sub showDatasetTable_Click(sender As Object, e As EventArgs, owner As Form)
        Dim f As New Form With {.Text = "Dataset", .Width = 600, .Height = 400}
        Dim view As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .DataSource = dataContainer.grid}
        f.Controls.Add(view)
        f.Show(owner)
    End Sub

End Class

''' <summary>
''' The data settings of the source dialogs.
''' </summary>
Public Class VentsimDataUtils
    Public Shared ReadOnly DataSettings As New SourceDataSettings
End Class

Public Class SourceDataSettings
    ''' <summary>
    ''' Stores the program's settings.
    ''' </summary>
    Public Sub SaveSettings()
        My.Settings.Save()
    End Sub
End Class

Partial Public NotInheritable Class Globals
    ''' <summary>
    ''' The open drawing: its settings record whether a data source was saved.
    ''' </summary>
    Public Shared ReadOnly ThisDrawing As New SourceDrawing
End Class

Public Class SourceDrawing
    Public ReadOnly Settings As New SourceDrawingSettings
End Class

Public Class SourceDrawingSettings
    Public Source_Saved As Boolean
End Class

''' <summary>
''' Asks for a file name: txtFileName holds the name typed in; OK confirms it.
''' </summary>
Public Class frmFindMine
    Inherits Form

    Friend txtFileName As New TextBox With {.Dock = DockStyle.Top}

    Public Sub init()
        Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom}
        Controls.Add(ok)
        Controls.Add(txtFileName)
        AcceptButton = ok
    End Sub

End Class
