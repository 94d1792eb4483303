' A WinForms user control that shows one audit question and keeps it in sync with the user's
' edits. It fills its label, description box, comment box and response-type radio group from an
' AuditQuestion. Edits to the topic, comment and response type are written straight back into that
' same question object. The navigation, colour, settings and remove buttons do no work here; each
' one raises an event for the hosting form to handle. A _changeUI flag keeps the control from
' writing values back while it is loading them.
Imports VentsimData
Imports VentsimGraph
Imports System.Windows.Forms
Public Class AuditControl

    Private Shared ReadOnly LOGGER As NLog.Logger = NLog.LogManager.GetCurrentClassLogger()
    Public Event AddQuestion(sender As Object, e As EventArgs)
    Public Event ChangeQuestionTopic(sender As Object, e As EventArgs)
    Public Event RemovePage(sender As Object, e As EventArgs)
    Public Event GoToSummary(sender As Object, e As EventArgs)
    Public Event GoToStart(sender As Object, e As EventArgs)
    Public Event SelectColour(sender As Object, e As EventArgs)
    Public Event OpenSettings(sender As Object, e As EventArgs)
    Dim _auditQuestion As AuditQuestion
    ''' <summary>
    ''' True while code is filling the controls from _auditQuestion, so the comment and radio-group
    ''' change handlers ignore the change events that this filling raises.
    ''' </summary>
    Dim _changeUI As Boolean

    Public Property Question As AuditQuestion
        Get
            Return _auditQuestion
        End Get
        Set(ByVal auditQuestion As AuditQuestion)

            _changeUI = True

            _auditQuestion = auditQuestion

            Me.lblQuestion.Text = _auditQuestion.Question
            Me.tbxDescription.Text = _auditQuestion.Description
            Me.rtbComment.Text = _auditQuestion.Comment


            ' The flag is cleared before AllowTickButton runs, so the radio selection it sets
            ' fires RadioGroup1_SelectedIndexChanged, which writes the mapped response type back
            ' into the question.
            _changeUI = False

            AllowTickButton()


        End Set
    End Property

    Public WriteOnly Property PageNumberSummary As String
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Has no declared type, so it returns the btnStart control itself as Object, letting the owner
    ''' reach that button directly.
    ''' </summary>
    Public ReadOnly Property SkipQuestion

        Get
            Return Me.btnStart
        End Get
    End Property

    Public Sub New(auditQuestion As AuditQuestion, auditTopics As List(Of String), Optional isAdding As Boolean = False)

        InitializeComponent()

        _changeUI = True


        _auditQuestion = auditQuestion

        ' Called while _changeUI is still True, so the radio change here is not written back into
        ' the question, unlike in the Question setter.
        AllowTickButton()

        cboTopic.Items.AddRange(auditTopics.ToArray)

        Me.lblQuestion.Text = _auditQuestion.Question
        Me.tbxDescription.Text = _auditQuestion.Description

        'Setup the comment 
        rtbComment.Select()
        rtbComment.BackColor = Color.White
        rtbComment.Text = _auditQuestion.Comment



        ' isAdding picks which button panel is shown: AddPanel when adding a new question,
        ' EditPanel otherwise.
        If Not (isAdding) Then
            Me.AddPanel.Visible = False
            Me.EditPanel.Visible = True
        Else

            Me.EditPanel.Visible = False
            Me.AddPanel.Visible = True

        End If


        _changeUI = False

    End Sub


    ''' <summary>
    ''' Maps the question's responseType to a radio index: 0 selects index 0 and 1 selects index 3;
    ''' any other value leaves the current selection unchanged.
    ''' </summary>
    Private Sub AllowTickButton()

        Select Case _auditQuestion.responseType

            Case 0 'Yes\No radio buttons
                Me.RadioGroup1.SelectedIndex = 0
            Case 1 'Yes\No tickbox buttons
                Me.RadioGroup1.SelectedIndex = 3
            Case Else


        End Select


    End Sub


    Private Sub ToolStripComboBoxTopic_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTopic.SelectedIndexChanged

        _auditQuestion.title = cboTopic.Text
        RaiseEvent ChangeQuestionTopic(sender, e)


    End Sub

    ''' <summary>
    ''' Together with the SelectedIndexChanged handler, both picking a topic and typing one update
    ''' the title and raise ChangeQuestionTopic; typing raises it on every keystroke.
    ''' </summary>
    Private Sub cboTopic_TextChanged(sender As Object, e As EventArgs) Handles cboTopic.TextChanged

        _auditQuestion.title = cboTopic.Text
        RaiseEvent ChangeQuestionTopic(sender, e)

    End Sub

    Private Sub rtbComment_TextChanged(sender As Object, e As EventArgs) Handles rtbComment.TextChanged

        ' Empty text is skipped, so clearing the box keeps the previous comment in the question.
        If _changeUI = False AndAlso Len(Me.rtbComment.Text) > 0 Then

            Me._auditQuestion.comment = Me.rtbComment.Text

        End If

    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged

        If _changeUI = False Then

            ' Only indexes 0 and 3 map to a response type; selecting any other index leaves
            ' responseType as it was.
            Select Case Me.RadioGroup1.SelectedIndex

                Case 0 'Yes\No radio buttons
                    _auditQuestion.responseType = VentsimData.AuditResponseType.Yes_No
                Case 3 'Yes\No tickbox buttons
                    _auditQuestion.responseType = VentsimData.AuditResponseType.Tickbox_Yes_No

            End Select


        End If


    End Sub

    ''' <summary>
    ''' The button handlers pass on the original sender and arguments, so event listeners see the
    ''' clicked button as the sender.
    ''' </summary>
    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click

        RaiseEvent RemovePage(sender, e)
    End Sub

    Private Sub btnColour_Click(sender As Object, e As EventArgs) Handles btnColour.Click

        RaiseEvent SelectColour(sender, e)

    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click

        RaiseEvent GoToStart(sender, e)

    End Sub

    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click

        RaiseEvent GoToStart(sender, e)

    End Sub

    Private Sub btnSummary_Click(sender As Object, e As EventArgs) Handles btnSummary.Click

        RaiseEvent GoToSummary(sender, e)

    End Sub


   
    Private Sub btnSettings_Click(sender As Object, e As EventArgs) Handles btnSettings.Click

        RaiseEvent OpenSettings(sender, e)

    End Sub

    Private Sub tbxDescription_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles tbxDescription.PreviewKeyDown


    End Sub

    Private Sub txtTitle_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnAdd_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnImage_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnSubmit_Click_1(sender As Object, e As EventArgs) Handles btnSubmit.Click
    End Sub
End Class
