' A dialog that collects settings for an MS Access or Excel data source, stores them on one lazily
' created connector, and saves them. The user browses for a file, loads the connector's table list
' into the combo box, and tests the connection. The test colours a status image and shows the two
' picture boxes that close the dialog. Clicking either picture box copies the form fields onto the
' connector, marks the source saved, saves settings, sets result to OK and hides the form rather
' than closing it.
Imports Ventsim.AppServices
Imports System.IO
Imports ceometric.VectorGeometry
Imports ceometric.ComputationalGeometry
Imports System.Runtime.InteropServices
Imports ZalnorexLicensing

Public Class frmSourceAccess

   ''' <summary>
   ''' Set to OK only by the two picture-box click handlers, so the caller can read it after the
   ''' form is hidden.
   ''' </summary>
   Public result As DialogResult

   Private msource_Access As clsDataConnector = Nothing

   ''' <summary>
   ''' The first access creates a clsAccessConnector, and every later access returns that same
   ''' instance, so all handlers read and write shared connector state.
   ''' </summary>
   Private ReadOnly Property msource_AccessData() As clsDataConnector
      Get
         If msource_Access Is Nothing Then
            msource_Access = New clsAccessConnector()
         End If
         Return msource_Access
      End Get
   End Property


   Private Sub LinkMe(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click


      SaveData()

      Me.result = DialogResult.OK
      Me.Hide()

   End Sub


   ''' <summary>
   ''' Copies the five fields onto the connector as typed, with no checks, before setting
   ''' Source_Saved and calling SaveSettings.
   ''' </summary>
   Public Sub SaveData()

      With Me

         ' Database Name
         Me.msource_AccessData.MSAccessDatabaseName = .txtName.Text


         ' Possible password
         Me.msource_AccessData.MSAccessPassword = .txtPassword.Text

         Me.msource_AccessData.MSAccessTable = Me.cmbAccessTables.Text

         ' The path comes from the text box here, so an edit made after browsing replaces the path
         ' that the browse button stored.
         Me.msource_AccessData.MSAccessFilePath = .txt_ExcelFileName.Text

         Me.msource_AccessData.MSAccessDateFormat = Me.TxtDateFormat.Text

      End With

      Globals.ThisDrawing.Settings.Source_Saved = True

      VentsimDataUtils.DataSettings.SaveSettings()

   End Sub

   Private Function GetMSAccessTables() As ArrayList
      Return Me.msource_AccessData.MSAccessTables
   End Function

   Private Sub Filtered_View_Test(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTableFiltered.Click

   End Sub

   Private Sub lblConnectionStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
   End Sub

   Private Sub btnFindAccessFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindAccessFile.Click
      Dim open As New OpenFileDialog
      ' One filter entry covers .xls, .xlsx and .accdb together.
      open.Filter = "Excel (97-2007) or MSAccess files (*.xls, *.xlsx, *.accdb)|*.xls;*.xlsx;*.accdb"
      open.Title = "Open MSAccess File"

      Dim dialogResult As Windows.Forms.DialogResult = open.ShowDialog()


      If dialogResult = Windows.Forms.DialogResult.OK Then
         ' Get file name.
         Dim name As String = open.FileName
         ' Write to document.
         Me.msource_AccessData.MSAccessFilePath = name
         ' Write to Control.
         Me.txt_ExcelFileName.Text = name
      End If
   End Sub

   Private Sub btnExcelWorksheets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccessTables.Click

      ' The current combo text is stored before the list is cleared so it can be reselected
      ' afterwards. For example, if "Links" was chosen and the reloaded list contains it, IndexOf
      ' finds it. If it is absent, IndexOf returns -1 and the selected text is cleared.
      Me.msource_AccessData.MSAccessTable = Me.cmbAccessTables.Text

      Me.cmbAccessTables.Items.Clear()

      Dim table_names As ArrayList = Me.msource_AccessData.MSAccessTables

      If table_names IsNot Nothing Then

         For Each name As String In table_names
            Dim index = Me.cmbAccessTables.Items.Add(name)
         Next

      End If

      Me.cmbAccessTables.SelectedIndex = Me.cmbAccessTables.Items.IndexOf(Me.msource_AccessData.MSAccessTable)

      If Me.cmbAccessTables.SelectedIndex = -1 Then
         Me.cmbAccessTables.SelectedText = ""
      End If

   End Sub


   Private Sub btnTableSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTableSource.Click

   End Sub

   ''' <summary>
   ''' Resets the UI to the failed state first: both picture boxes hidden, both buttons disabled and
   ''' a red image. Code 0 upgrades it to green with everything enabled. Code 4 gives yellow with
   ''' only the picture boxes shown. Any other code leaves the failed state. The test runs only when
   ''' the path is not "Empty".
   ''' </summary>
   Private Function TestConnection(ByVal silent As Boolean) As Integer

      Dim doWhat As Integer

      Dim connection_good As Boolean = True

      Me.PictureBox2.Hide()
      Me.PictureBox1.Hide()
      Me.btnTableSource.Enabled = False
      Me.btnTableFiltered.Enabled = False

      Me.pictOnOff.Image = My.Resources.redbullet16

      If (Me.msource_AccessData.MSAccessFilePath <> "Empty") Then


         ' Return values:
         '   0   =   All data connected correctly
         '   1   =   No Stope table
         '   2   =   No VentPath table
         '   3   =   No Frict table
         '   3   =   No Links table
         '   4   =   Found "Required" files but more info needed in "Optional"
         doWhat = Me.msource_AccessData.TestConnection()


         ' Good connection

         If doWhat = 0 Then

            Me.pictOnOff.Image = My.Resources.greenball16
            Me.chkOn.Checked = True

            Me.PictureBox2.Show()
            Me.PictureBox1.Show()

            Me.btnTableSource.Enabled = True
            Me.btnTableFiltered.Enabled = True

         ElseIf doWhat = 4 Then

            Me.PictureBox2.Show()
            Me.PictureBox1.Show()

            Me.pictOnOff.Image = My.Resources.yellowball16
            Me.chkOn.Checked = True

         End If

         TestConnection = doWhat

      End If

   End Function


   Private Sub btnNewConnection_click(ByVal sender As System.Object, ByVal e As System.EventArgs)

      With Me
         ' Also need Stored
         .txt_ExcelFileName.Text = .msource_AccessData.MSAccessFilePath

         ' set the selected index to the table name from the data object
         .cmbAccessTables.SelectedIndex = .cmbAccessTables.Items.IndexOf(msource_AccessData.MSAccessTable)

      End With

      ' PerformClick runs btnExcelWorksheets_Click, which writes the combo text back to the
      ' connector and reloads the list. The selection set just above is therefore the one it
      ' restores.
      Me.btnAccessTables.PerformClick()

      Me.TestConnection(False)
   End Sub


   Private Sub frmFileChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

      Me.TestConnection(False)

   End Sub

   Private Sub strFunctions(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
   End Sub

   ''' <summary>
   ''' Does the same as LinkMe. The picture box can only be clicked after a test returned 0 or 4.
   ''' </summary>
   Private Sub reconnect() Handles PictureBox2.Click
      Me.SaveData()

      Me.result = DialogResult.OK
      Me.Hide()
   End Sub

   ''' <summary>
   ''' Tests the connection, then refreshes the path, table selection and date format from the
   ''' connector. The table list is not reloaded here, so the selection can only match items that
   ''' are already in the combo box.
   ''' </summary>
   Private Sub printIO(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblConnectionStatus.Click

      Dim test_do_what = Me.TestConnection(False)



      Me.txt_ExcelFileName.Text = Me.msource_AccessData.MSAccessFilePath

      ' set the selected index to the table name from the data object
      Me.cmbAccessTables.SelectedIndex = Me.cmbAccessTables.Items.IndexOf(msource_AccessData.MSAccessTable)

      Me.TxtDateFormat.Text = Me.msource_AccessData.MSAccessDateFormat

   End Sub


End Class
