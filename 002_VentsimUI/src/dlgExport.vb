''' <summary>
''' Dialog that holds export settings in public fields (text sizes for nodes, airways and data,
''' arrow and node sizes, and a file name), which callers set and read directly. Nothing inside the
''' class reads or writes these fields.
''' </summary>
Public Class dlgExport
    Public sizeTextNode As Single
    Public sizeTextAirway As Single
    Public sizeTextData As Single
    Public sizeArrow As Single
    Public sizeNode As Single
    Public fileName As String


    ''' <summary>
    ''' Returns True unconditionally without checking any control, and SelectedOnly does the same,
    ''' so callers always receive True from both.
    ''' </summary>
    Public ReadOnly Property VisibleOnly() As Boolean
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property SelectedOnly() As Boolean
        Get
            Return True
        End Get
    End Property


    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

    End Sub


    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click

    End Sub

    Private Sub ChkVisible_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

End Class
