''' <summary>
''' Each message becomes one row, a FlowLayoutPanel whose first control is the subject label. That
''' label's Tag holds the message's index in mail.info, and lookups by index depend on it.
''' </summary>
Public Class dlgMessageListForm

    Private mailMessages As ZalnorexLicensing.VentsimMailMessages

    Private Function LimitNameLength(a As String) As String

        Return a

    End Function

    Public Sub PopulateForm(mail As ZalnorexLicensing.VentsimMailMessages)

        mailMessages = mail

        ' Rows are appended without clearing FlowLayoutPanel1, so a second call adds a second set
        ' of rows. An empty info list adds nothing.
        For i = 0 To mail.info.Count - 1
            Dim p As New System.Windows.Forms.FlowLayoutPanel
            p.Dock = DockStyle.Fill
            p.FlowDirection = FlowDirection.LeftToRight
            p.Width = FlowLayoutPanel1.Width
            p.Height = 50
            ' The row takes the list's width, and turning off wrapping keeps subject, status and
            ' sender on one line.
            p.WrapContents = False

            'Subject
            Dim l As New System.Windows.Forms.Label
            l.Font = New Font(Windows.Forms.Label.DefaultFont, FontStyle.Bold)
            l.Text = LimitNameLength(mail.info(i).Item(mail.info_subjectLoc))
            l.TextAlign = ContentAlignment.MiddleLeft
            l.Width = 190
            l.AutoSize = True
            l.Tag = i

            'Unread or not
            Dim l2 As New System.Windows.Forms.Label
            If mail.get_message_priority(i) = "normal" Then
                ' The read field is compared as text, so True here means "not yet read". That
                ' selects the bold, red "(unread)" styling.
                SetLabels(l, l2, Nothing, mail.info(i).Item(mail.info_readLoc) = "False")
            Else
                SetLabels(l, l2, Nothing, mail.info(i).Item(mail.info_readLoc) = "False")
            End If


            'From
            Dim l3 As New System.Windows.Forms.Label
            l3.Font = New Font(Windows.Forms.Label.DefaultFont, FontStyle.Regular)
            l3.ForeColor = Color.DarkGray
            l3.Text = mail.info(i).Item(mail.info_senderLoc)
            l3.TextAlign = ContentAlignment.MiddleLeft
            l3.Width = 150
            l3.AutoSize = True
            l3.Tag = i

            'User
            Dim l4 = New System.Windows.Forms.Label
            l4.Font = New Font(Windows.Forms.Label.DefaultFont, FontStyle.Regular)
            l4.ForeColor = Color.DarkGray
            Dim user = mail.VentsimUser.get_user_email(l3.Text)
            l4.Text = mail.VentsimUser.get_user_firstname(user) + " " + mail.VentsimUser.get_user_lastname(user)
            l4.TextAlign = ContentAlignment.MiddleLeft
            l4.Width = 150
            l4.AutoSize = True
            l4.Tag = i

            'Date
            Dim l5 = New System.Windows.Forms.Label
            l5.Font = New Font(Windows.Forms.Label.DefaultFont, FontStyle.Regular)
            l5.ForeColor = Color.DarkGray
            l5.Text = mail.info(i).Item(mail.info_dateLoc)
            l5.TextAlign = ContentAlignment.MiddleLeft
            l5.Width = 150
            l5.AutoSize = False
            l5.Height = 15
            l5.Tag = i

            ' Order matters: GetMessageNumber, SetSelected and DisplayFullMessage read Controls(0)
            ' as the subject and Controls(1) as the status label.
            p.Controls.Add(l)
            p.Controls.Add(l2)
            p.Controls.Add(l3)
            FlowLayoutPanel1.Controls.Add(p)
            ' Handlers go on the row and on each label, so a click anywhere in the row moves focus
            ' to the list and a double-click opens the message.
            AddHandler p.Click, AddressOf SetFocus
            AddHandler l.Click, AddressOf SetFocus
            AddHandler l2.Click, AddressOf SetFocus
            AddHandler l3.Click, AddressOf SetFocus
            AddHandler p.DoubleClick, AddressOf DisplayFullMessage
            AddHandler l.DoubleClick, AddressOf DisplayFullMessage
            AddHandler l2.DoubleClick, AddressOf DisplayFullMessage
            AddHandler l3.DoubleClick, AddressOf DisplayFullMessage
        Next i
    End Sub

    Public Sub SetFocus(sender As Object, e As EventArgs)
        FlowLayoutPanel1.Focus()
    End Sub

    Public Sub LinkClicked(sender As Object, e As EventArgs)
        FlowLayoutPanel1.Focus()
        Process.Start(mailMessages.Options.MailServer)
    End Sub

    ''' <summary>
    ''' True gives unread styling: a bold black subject and a red "(unread)". False greys the
    ''' subject and blanks the status label with a single space. l2 may be Nothing.
    ''' </summary>
    Public Sub SetLabels(l1 As Label, l2 As Label, l3 As Label, readIt As Boolean)
        If readIt Then
            l1.Font = New Font(Windows.Forms.Label.DefaultFont, FontStyle.Bold)
            l1.ForeColor = Color.Black
            If Not l2 Is Nothing Then
                l2.ForeColor = Color.Red
                l2.Text = "(unread)"
                l2.Font = New Font(Windows.Forms.Label.DefaultFont, FontStyle.Bold)
            End If
        Else
            l1.Font = New Font(Windows.Forms.Label.DefaultFont, FontStyle.Regular)
            l1.ForeColor = Color.DarkGray
            If Not l2 Is Nothing Then
                l2.Text = " "
                l2.Font = New Font(Windows.Forms.Label.DefaultFont, FontStyle.Bold)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns the row whose subject Tag equals the index, or Nothing. Every child of
    ''' FlowLayoutPanel1 must be a FlowLayoutPanel with a Label first, or the casts throw.
    ''' </summary>
    Private Function GetMessageNumber(messageNumber As Integer) As Object

        For Each item In FlowLayoutPanel1.Controls
            Dim ctrl = DirectCast(item, FlowLayoutPanel)
            Dim span = DirectCast(ctrl.Controls(0), Label)
            If CInt(span.Tag) = messageNumber Then
                Return ctrl
            End If
        Next
        Return Nothing

    End Function

    ''' <summary>
    ''' An index with no row leaves p as Nothing, so the late-bound member access throws.
    ''' </summary>
    Public Sub SetSelected(flowPanelContainer As Integer, selected As Boolean)

        Select Case selected
            Case True
                Dim p = GetMessageNumber(flowPanelContainer)
                p.BackColor = Color.FromArgb(255, 255, 167)
                SetLabels(DirectCast(p.Controls(0), Label), DirectCast(p.Controls(1), Label), Nothing, False)
            Case False
                Dim p = GetMessageNumber(flowPanelContainer)
                p.BackColor = Color.White
                SetLabels(DirectCast(p.Controls(0), Label), DirectCast(p.Controls(1), Label), Nothing, True)
        End Select

    End Sub

    Public Sub SelectFullMessage(sender As Object, e As EventArgs)

        Dim p = DirectCast(sender, FlowLayoutPanel)
        Dim span = DirectCast(p.Controls(0), Label)
        DisplayFullMessage(CInt(span.Tag))

    End Sub

    Public Sub DisplayFullMessage(MessageNumber As Integer)

        ' Marks the message read before its row is restyled as read.
        mailMessages.read(MessageNumber)

        SetLabels(DirectCast(GetMessageNumber(MessageNumber).Controls(0), Label), DirectCast(GetMessageNumber(MessageNumber).Controls(1), Label), Nothing, False)

        Dim d As New dlgMessageBox(True) With {
            .Text = mailMessages.info(MessageNumber).Item(mailMessages.info_subjectLoc),
            .ParentFrom = mailMessages.info(MessageNumber).Item(mailMessages.info_senderLoc),
            .Subject = mailMessages.info(MessageNumber).Item(mailMessages.info_subjectLoc),
            .ParentRemoteId = mailMessages.info(MessageNumber).Item(mailMessages.info_remoteidLoc)
        }

    End Sub

    Public Sub DisplayFullMessage(sender As Object, e As EventArgs)

        Dim p = TryCast(sender, FlowLayoutPanel)
        ' A double-click on a label arrives with the label as sender, so the row is its parent.
        If p Is Nothing Then p = DirectCast(DirectCast(sender, Control).Parent, FlowLayoutPanel)
        Dim span = DirectCast(p.Controls(0), Label)
        DisplayFullMessage(CInt(span.Tag))

    End Sub

    Private Sub dlgMessageListForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' Cancelling the close and hiding keeps the form and its rows alive for the next time it
        ' is shown.
        e.Cancel = True
        Me.Hide()

    End Sub

    Private Sub UnreadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnreadToolStripMenuItem.Click

    End Sub

    Private Sub UnreadAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnreadAllToolStripMenuItem.Click

    End Sub

    Private Sub DeleteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem.Click

    End Sub

    Private Sub DeleteAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteAllToolStripMenuItem.Click

        ' Rows are collapsed rather than removed, so their Tags can still be found by index.
        For Each item In FlowLayoutPanel1.Controls
            Dim p = DirectCast(item, Panel)
            p.Height = 0
        Next

    End Sub

    Private Sub RestoreAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreAllToolStripMenuItem.Click

    End Sub

    Private Sub dlgMessageListForm_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles MyBase.PreviewKeyDown

        Select Case True

            Case e.KeyCode = Keys.Down ' down arrow

            Case e.KeyCode = Keys.Up ' up arrow
            Case e.Control = 46 ' ctrl-delete
            Case e.Control = 65 ' ctrl-A, open
                DisplayFullMessage(1)

        End Select

    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click

    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectAllToolStripMenuItem.Click

    End Sub

End Class
