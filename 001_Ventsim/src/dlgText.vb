' Keeps a three-state flag (cc) on the controls of a Windows Forms dialog, and reads or clears it.
' The flag is stored as an integer string, first in a control's or grid cell's Tag and otherwise
' in its Text or Value. The two ccR overloads decode it, and ResetControlColourFlag writes "0"
' back. Resetting also repaints each reset control with the dataUnChanged colour, so that field
' must be assigned before a reset runs. The readers treat anything unreadable as notSet, and the
' reset recurses, so one call on a container covers all of its descendants.
Imports VentsimGraph
Imports VentsimObjects
Imports CyreVan
Imports vs = VentsimGraph.VentsimStaticRoutines
Imports ch = CyreVan.chStaticRoutines
Imports System.Math
Public Class dlgText

    ''' <summary>
    ''' The members take the implicit values 0, 1 and 2, and those digits, written as text, are what
    ''' the flag readers and the reset routine look for in a Tag or Text.
    ''' </summary>
    Public Enum cc
        notSet
        multi
        isSet
    End Enum
    Public SaveItems As Boolean

    ''' <summary>
    ''' dataUnChanged is the back colour that the reset routine paints onto every control whose flag
    ''' it clears; if it is never assigned it is the empty Color default.
    ''' </summary>
    Public dataUnChanged As Color
    Public dataChanged As Color
    Public dataNormalBack As Color
    Public dataGreyFront As Color
    Public dataGreyBack As Color

    Dim GridCellStack As Color()
    Dim SingleItem As Boolean

    ''' <summary>
    ''' Tag wins whenever it holds any text, so Tag "2" with Text "0" gives isSet; only an empty Tag
    ''' falls back to Text, so Tag "" with Text "1" gives multi. Non-numeric text, or an integer
    ''' outside 0 to 2 such as "7", leaves the result at notSet.
    ''' </summary>
    Public Function ccR(ByVal thisControl As System.Windows.Forms.Control) As cc
        ' look for cc value: hope it's in tag, else in text
        ccR = cc.notSet
        If thisControl Is Nothing Then Exit Function
        Dim flagText As String = ""
        If thisControl.Tag IsNot Nothing Then flagText = CStr(thisControl.Tag)
        If flagText = "" Then
            If thisControl.Text IsNot Nothing Then flagText = thisControl.Text
        End If
        If flagText Is Nothing Then Exit Function
        Dim val As Integer
        If Integer.TryParse(flagText, val) Then
            Select Case val
                Case cc.isSet : ccR = cc.isSet
                Case cc.multi : ccR = cc.multi
                Case cc.notSet : ccR = cc.notSet
            End Select
        End If
        Return ccR
    End Function
    ''' <summary>
    ''' Same rule as the control overload, but the fallback is the cell's Value converted to text,
    ''' so a grid cell with no Tag and a Value of 1 reads as multi.
    ''' </summary>
    Public Function ccR(ByVal cell As System.Windows.Forms.DataGridViewCell) As cc
        ' look for cc value: hope it's in tag, else in text
        ccR = cc.notSet
        If cell Is Nothing Then Exit Function
        Dim flagText As String = ""
        If cell.Tag IsNot Nothing Then flagText = CStr(cell.Tag)
        If flagText = "" Then
            If cell.Value IsNot Nothing Then flagText = CStr(cell.Value)
        End If
        If flagText Is Nothing Then Exit Function
        Dim val As Integer
        If Integer.TryParse(flagText, val) Then
            Select Case val
                Case cc.isSet : ccR = cc.isSet
                Case cc.multi : ccR = cc.multi
                Case cc.notSet : ccR = cc.notSet
            End Select
        End If
        Return ccR
    End Function

    ''' <summary>
    ''' Starts True; the property only stores and returns the field, and because it is Friend it can
    ''' be set only from the same assembly.
    ''' </summary>
    Dim _DirectUpdate As Boolean = True
    Friend Property DirectUpdate() As Boolean
        Get
            Return _DirectUpdate
        End Get
        Set(ByVal value As Boolean)
            _DirectUpdate = value
        End Set
    End Property

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
    End Sub
    Private Sub dlgText_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub nmSize_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nmSize.ValueChanged
    End Sub
    Private Sub chkFixLocation_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFixLocation.CheckedChanged
    End Sub
    Private Sub chkFirstLine_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Public Sub GreyOutNonIdenticals()
    End Sub

    ''' <summary>
    ''' Walks the whole control tree depth first, so flags inside nested containers such as panels
    ''' or group boxes are cleared too. Only controls flagged multi or isSet change; a control
    ''' already at 0, or one holding non-numeric text, keeps its colour and text.
    ''' </summary>
    Public Sub ResetControlColourFlag(ByVal page As System.Windows.Forms.Control)
        For Each c As System.Windows.Forms.Control In page.Controls
            Dim ct As String = CStr(c.Tag)
            ' In Visual Basic a Nothing Tag compares equal to "", so a control with no Tag also
            ' reads its flag from Text.
            Dim flagInText As Boolean = (ct = "")
            If ct = "" Then ct = CStr(c.Text)
            Dim val As Integer
            If Integer.TryParse(ct, val) Then
                If val = 1 OrElse val = 2 Then
                    c.BackColor = dataUnChanged
                    c.Tag = "0"
                    ' Text is overwritten with "0" only when it is non-empty and the flag
                    ' was read from Text.
                    If flagInText AndAlso c.Text IsNot Nothing AndAlso c.Text <> "" Then c.Text = "0"
                End If
            End If
            ' The recursion runs for every child, whether or not the child itself was reset.
            ResetControlColourFlag(c)
        Next
    End Sub
    Public Sub ResetControls(ByVal page As Control)
    End Sub

    Private Sub GetExInfo(ByVal item As Object)
    End Sub
    Private Sub GetXfdInfo(ByVal item As Object)
    End Sub
    Private Sub GetStInfo(ByVal item As Object)
    End Sub

    Public Sub ChangeColors(ByVal item As Object, ByVal frontColour As Color, ByVal backColour As Color, ByVal setChange As Boolean)
    End Sub
    Private Sub SetNewColors(ByRef tt As QualaTro.TypeTextItem)
    End Sub
    Private Sub setAllColors(ByRef tt As QualaTro.TypeTextItem)
    End Sub
    Private Sub UpdateDemo()
    End Sub

    Private Sub dlgText_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Public Function GetNewColor(ByVal currentColor As Color) As Color
    End Function
    Private Sub backColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub foreColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub segmentButtons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub SetSegments()
    End Sub

    Private Sub btnCopyStages_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub lblDemo_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub btnSetStages_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSetStages.Click
    End Sub

End Class
