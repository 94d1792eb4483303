' Stands in for DevExpress.XtraWizard: a wizard that steps through its pages (a welcome page,
' interior pages, a completion page) with Back, Next, Finish and Cancel buttons. Here the wizard is
' a Panel showing the selected page above a row of Windows Forms buttons.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace DevExpress.XtraWizard

    Public Class WizardPage
        Inherits Panel
    End Class

    Public Class WelcomeWizardPage
        Inherits WizardPage
    End Class

    Public Class CompletionWizardPage
        Inherits WizardPage
    End Class

    ''' <summary>Taken by handlers that nothing raises; it carries nothing.</summary>
    Public Class WizardCommandButtonClickEventArgs
        Inherits EventArgs

    End Class

    Public Class WizardPageCollection
        Inherits Collection(Of WizardPage)

        Private ReadOnly _wizard As WizardControl

        Friend Sub New(wizard As WizardControl)
            _wizard = wizard
        End Sub

        Public Sub AddRange(pages As WizardPage())
            For Each page In pages
                Add(page)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, page As WizardPage)
            MyBase.InsertItem(index, page)
            _wizard.OnPageAdded(page)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim page = Items(index)
            MyBase.RemoveItem(index)
            _wizard.OnPageRemoved(page)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, page As WizardPage)
            RemoveItem(index)
            InsertItem(index, page)
        End Sub

        Protected Overrides Sub ClearItems()
            Dim pages = Items.ToList()
            MyBase.ClearItems()
            For Each page In pages
                _wizard.OnPageRemoved(page)
            Next
        End Sub
    End Class

    Public Class WizardControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _pages As WizardPageCollection
        Private ReadOnly _buttonBar As New FlowLayoutPanel()
        Private ReadOnly _backButton As New Button() With {.Text = "< Back"}
        Private ReadOnly _nextButton As New Button() With {.Text = "Next >"}
        Private ReadOnly _finishButton As New Button() With {.Text = "Finish"}
        Private ReadOnly _cancelButton As New Button() With {.Text = "Cancel"}
        Private _selectedPage As WizardPage

        Public Sub New()
            _pages = New WizardPageCollection(Me)
            Dock = DockStyle.Fill
            _buttonBar.Dock = DockStyle.Bottom
            _buttonBar.FlowDirection = FlowDirection.RightToLeft
            _buttonBar.Height = 36
            _buttonBar.Controls.AddRange(New Control() {_cancelButton, _finishButton, _nextButton, _backButton})
            Controls.Add(_buttonBar)
            AddHandler _backButton.Click, AddressOf OnBackClick
            AddHandler _nextButton.Click, AddressOf OnNextClick
            AddHandler _finishButton.Click, AddressOf OnCloseClick
            AddHandler _cancelButton.Click, AddressOf OnCloseClick
            UpdateButtons()
        End Sub

        Public ReadOnly Property Pages As WizardPageCollection
            Get
                Return _pages
            End Get
        End Property

        ''' <summary>The page shown; setting a page not in Pages is ignored.</summary>
        Public Property SelectedPage As WizardPage
            Get
                Return _selectedPage
            End Get
            Set(value As WizardPage)
                If value IsNot Nothing AndAlso Not _pages.Contains(value) Then Return
                _selectedPage = value
                For Each page In _pages
                    page.Visible = (page Is value)
                Next
                UpdateButtons()
            End Set
        End Property

        Friend Sub OnPageAdded(page As WizardPage)
            page.Visible = False
            page.Dock = DockStyle.Fill
            Controls.Add(page)
            page.BringToFront()
            If _selectedPage Is Nothing Then SelectedPage = page Else UpdateButtons()
        End Sub

        Friend Sub OnPageRemoved(page As WizardPage)
            Controls.Remove(page)
            If page Is _selectedPage Then SelectedPage = _pages.FirstOrDefault() Else UpdateButtons()
        End Sub

        Private Sub UpdateButtons()
            Dim index = If(_selectedPage Is Nothing, -1, _pages.IndexOf(_selectedPage))
            _backButton.Enabled = index > 0
            _nextButton.Enabled = index >= 0 AndAlso index < _pages.Count - 1
            _finishButton.Enabled = TypeOf _selectedPage Is CompletionWizardPage OrElse (index >= 0 AndAlso index = _pages.Count - 1)
        End Sub

        Private Sub OnBackClick(sender As Object, e As EventArgs)
            Dim index = _pages.IndexOf(_selectedPage)
            If index > 0 Then SelectedPage = _pages(index - 1)
        End Sub

        Private Sub OnNextClick(sender As Object, e As EventArgs)
            Dim index = _pages.IndexOf(_selectedPage)
            If index >= 0 AndAlso index < _pages.Count - 1 Then SelectedPage = _pages(index + 1)
        End Sub

        ''' <summary>
        ''' Finish and Cancel both just close the parent form here. This stub raises none of the
        ''' PrevClick, NextClick, FinishClick or CancelClick events that the DevExpress wizard
        ''' raises, so handlers written for those never run.
        ''' </summary>
        Private Sub OnCloseClick(sender As Object, e As EventArgs)
            FindForm()?.Close()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
