''' <summary>
''' The simulation's regulator table, as dlgSuggestRegulator reads it: Regulators(ITEM_NONE) is the
''' first regulator, and an empty orifice area there means the project has none.
''' </summary>
Public Class RegulatorRecord
    Public orifice_area As String
End Class

Public Class SimulationDataStore
    Public Regulators As New List(Of RegulatorRecord) From {New RegulatorRecord()}
End Class

Public Class vSimConst
    Public Const ITEM_NONE As Integer = 0
End Class

Public Module FansSupport
    Public SimData As New SimulationDataStore

    ''' <summary>
    ''' Keeps what a number box may hold (digits, one decimal separator and a leading minus sign)
    ''' and returns the caret moved back past the characters dropped before it. finish writes the
    ''' result back to the box itself, as a box that is left passes no place for it.
    ''' </summary>
    Public Sub FormatDigits(sender As Object, text As String, selectionStart As Integer, finish As Boolean,
                            ByRef formattedText As String, ByRef cursorPosition As Integer, Optional direction As Integer = 0)
        Dim separator As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Dim kept As New Text.StringBuilder
        Dim caret As Integer = 0
        For i As Integer = 0 To If(text, "").Length - 1
            Dim c As Char = text(i)
            Dim keep As Boolean = Char.IsDigit(c) OrElse (c = "-"c AndAlso kept.Length = 0) OrElse
                (c = separator(0) AndAlso Not kept.ToString().Contains(separator))
            If keep Then kept.Append(c)
            If keep AndAlso i < selectionStart Then caret += 1
        Next
        formattedText = kept.ToString()
        cursorPosition = caret
        If finish AndAlso TypeOf sender Is TextBox Then CType(sender, TextBox).Text = formattedText
    End Sub

    ''' <summary>
    ''' No language tables ship with the program, so the form keeps its designer text.
    ''' </summary>
    Public Sub LoadLanguage()
    End Sub
End Module

''' <summary>
''' disProperty is True while a caller rebinds the list.
''' </summary>
Partial Public Class ComboBoxSeperator
    Public Property disProperty As Boolean
End Class
