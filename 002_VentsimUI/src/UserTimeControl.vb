'''<summary>A class designed to allow the input of time that includes seconds. When the information changes it fires a timechanged event</summary>
Public Class UserTimeControl

    ''' <summary>
    ''' When True, CreateText rewrites the boxes even if the values match the last ones written;
    ''' CreateText clears it after writing.
    ''' </summary>
    Private firstUpdate As Boolean


    ''' <summary>
    ''' Values last written to the boxes by CreateText, kept so later calls can skip a rewrite when
    ''' nothing changed.
    ''' </summary>
    Private latestS As Single
    Private latestM As Single
    Private latestH As Single

    ' The total in seconds rounds to the nearest Integer, halves to even: 2.5 gives 2.
    Public Event TimeChanged(ByVal totalTime As Integer)

    ''' <summary>
    ''' Sums the parts into seconds: 1.5 h, 2 min and 30 s give 5400 + 120 + 30 = 5550.
    ''' </summary>
    Public Property TotalTime() As Single
        Get
            Return timeHours * 3600 + timeMinutes * 60 + timeSeconds
        End Get
        Set(seconds As Single)
            ' The whole total goes into the seconds box while minutes and hours stay as they are,
            ' so reading it back also adds the existing minutes and hours.
            timeSeconds = seconds
        End Set
    End Property

    Public Sub CreateText()
        Dim S As Single = timeSeconds
        Dim M As Single = timeMinutes
        Dim H As Single = timeHours

        ' Only the sums are compared, so 1 s and 0 min becoming 0 s and 1 min skips the rewrite.
        If firstUpdate OrElse (S + M + H) <> (latestS + latestM + latestH) Then 'change after first

            ' "#0.0" keeps one decimal and at least one integer digit: 5 shows as 5.0, 12.34 as
            ' 12.3.
            Me.TextBoxS1.Text = S.ToString("#0.0")
            Me.TextBoxM1.Text = M.ToString("#0.0")
            Me.TextBoxH1.Text = H.ToString("#0.0")
            firstUpdate = False


            latestS = S
            latestM = M
            latestH = H
        End If
    End Sub

    Public Property timeSeconds() As Single
        Set(value As Single)
            ' Changing this text also fires TextBoxS1_TextChanged, which raises TimeChanged, and
            ' PassTextQuery then raises it again.
            TextBoxS1.Text = CSng(value).ToString("#0.0")
            PassTextQuery()
        End Set
        Get
            Dim S1 As Single
            ' TryParse gives 0 for empty or non-numeric text, so such input counts as zero.
            Single.TryParse(TextBoxS1.Text, S1)
            Return S1
        End Get
    End Property

    Public Property timeMinutes() As Single
        Set(value As Single)
            TextBoxM1.Text = CSng(value).ToString("#0.0")
            PassTextQuery()
        End Set
        Get
            Dim M1 As Single
            Single.TryParse(TextBoxM1.Text, M1)
            Return M1
        End Get
    End Property

    Public Property timeHours() As Single
        Set(value As Single)
            TextBoxH1.Text = CSng(value).ToString("#0.0")
            PassTextQuery()
        End Set
        Get
            Dim H1 As Single
            Single.TryParse(TextBoxH1.Text, H1)
            Return H1
        End Get
    End Property

    ''' <summary>
    ''' Each edit in the seconds box reports the new total at once.
    ''' </summary>
    Private Sub TextBoxS1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxS1.TextChanged
        PassTextQuery()
    End Sub

    Private Sub PassTextQuery()
        RaiseEvent TimeChanged(TotalTime)

    End Sub
End Class
