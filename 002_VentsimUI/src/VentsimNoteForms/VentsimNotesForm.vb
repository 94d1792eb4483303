Namespace Global.VentsimNoteForms.EditForms

    ''' <summary>
    ''' The base of the note windows (NoteComparison, NoteGraph): a form over the open model, whose
    ''' notes are matched to the model by its file path.
    ''' </summary>
    Public Class VentsimNotesForm
        Inherits System.Windows.Forms.Form

        Protected _model As Global.VentsimUI.VentSimModel

        Friend WithEvents btnSave As System.Windows.Forms.Button

        Public Sub New()
            Me.btnSave = New System.Windows.Forms.Button()
            Me.btnSave.Name = "btnSave"
            Me.btnSave.Text = "Save"
            Me.Controls.Add(Me.btnSave)
        End Sub

    End Class

End Namespace

Namespace Global.VentsimNoteForms.DataAccess

    ''' <summary>
    ''' Which note records a query reads: those of one model file, dated from StartDate to EndDate.
    ''' </summary>
    Public Class ModelMappingDataFilterParams
        Public Property VentsimModelFilePath As String
        Public Property StartDate As Date
        Public Property EndDate As Date
    End Class

End Namespace
