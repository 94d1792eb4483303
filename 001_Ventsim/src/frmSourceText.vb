''' <summary>
''' Dialog that edits a text-file source and keeps its settings in one clsDataConnector built over a
''' LiveViewDataConnector. SaveData copies the name, file name, heading flag, date format and
''' encoding from the controls onto that connector, and the file, clear, OK and map handlers call it
''' so the connector matches the controls. CurrentDataConnector returns the same instance, so
''' callers see whatever SaveData last wrote.
''' </summary>
Public Class frmSourceText
    Public result As Windows.Forms.DialogResult
    Private _dataConnector As New clsDataConnector(New LiveViewDataConnector)

    ''' <summary>
    ''' Has no Handles clause; the button's Click event goes to btnFindTextFile_Click_1, which uses
    ''' an OpenFileDialog.
    ''' </summary>
    Private Sub btnFindTextFile_Click(sender As Object, e As EventArgs)
        Dim x As frmFindMine
        x = New frmFindMine
        x.init()
        If x.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txt_TextFileName.Text = x.txtFileName.Text
            SaveData()
        End If

    End Sub

    ''' <summary>
    ''' Copies the dialog fields onto _dataConnector.
    ''' </summary>
    Public Sub SaveData()
        ' The grid is bound only while scriptGrid is Nothing, so later calls keep the first grid
        ' even if dataContainer.grid changes.
        If _dataConnector.scriptGrid Is Nothing Then
            _dataConnector.scriptGrid = dataContainer.grid
        End If

        _dataConnector.name = txtName.Text
        ' VB has no escapes, so each carriage return becomes a backslash and an n: "a" + CR + "b"
        ' becomes the four characters a\nb.
        _dataConnector.scriptTextFileName = txt_TextFileName.Text.Replace(Chr(13), "\n")
        dataContainer.progID = txtName.Text
        _dataConnector.scriptFirstRowHeading = chkFirstRow.Checked
        _dataConnector.scriptDateFormat = TxtDateFormat.Text
        ' Ampersands are removed from the combo text before the encoding name is set.
        _dataConnector.SetStringEncoding(cmbEncode.Text.Replace("&", ""))

    End Sub

    Friend ReadOnly Property CurrentDataConnector() As clsDataConnector
        Get
            Return _dataConnector
        End Get
    End Property

    Private Function getSourceTextHeading() As ArrayList

    End Function
    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles BtnOK.Click
        ' Saves first so the check sees the name typed in the box.
        SaveData()
        If _dataConnector.name = "" Or _dataConnector.name = "*" Or _dataConnector.name = "..." Then
            MsgBox("Need to name the object first by typing a name in the box or naming the heading row")
            ' Only the connector receives the auto name, not txtName, so any later SaveData
            ' overwrites it with the box text.
            _dataConnector.name = frmMainForm.GetAutoName("Source_Text")
        End If


    End Sub

    Private Sub btnFindTextFile_Click_1(sender As Object, e As System.EventArgs) Handles btnFindTextFile.Click
        Dim dlg As New OpenFileDialog
        dlg.Filter = "Comma Separated File (*.csv)|*.csv|All Files (*.*)|*.*"

        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txt_TextFileName.Text = dlg.FileName
        End If
        ' Runs even when the dialog is cancelled, copying the unchanged fields again.
        SaveData()


    End Sub

    Private Sub clear()
        ' "*" is one of the names BtnOK_Click rejects.
        txtName.Text = "*"
        txt_TextFileName.Text = ""
        SaveData()
    End Sub
    Private Sub btnTableSource_Click(sender As Object, e As EventArgs) Handles btnTableSource.Click
        Dim g As New Global_Vars
        g.showDatasetTable_Click(sender, e, frmMainForm.ActiveForm)

    End Sub


    Private Sub bntMapMe_Click(sender As Object, e As EventArgs) Handles bntMapMe.Click
        SaveData()
        frmMainForm.snapTo(CurrentDataConnector)
    End Sub


    Private Sub btnTableFiltered_Click(sender As Object, e As EventArgs) Handles btnTableFiltered.Click
        frmMainForm.savescreenshot()

    End Sub

    Private Sub frmSourceText_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clearing first stops a repeated Load from listing each encoding twice.
        cmbEncode.Items.Clear()
        For Each info As System.Text.EncodingInfo In System.Text.Encoding.GetEncodings()
            Me.cmbEncode.Items.Add(info.Name)
        Next

    End Sub

    Private Sub PictureBox1_MouseClick(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseClick
        clear()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        bntMapMe_Click(sender, e)
    End Sub

End Class
