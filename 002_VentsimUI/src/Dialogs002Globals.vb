''' <summary>
''' The main window's members the dialogs reach through frmMain.
''' </summary>
Partial Public Class frmMain
    Private Shared printDialog As dlgPrintNew

    ''' <summary>
    ''' The main window's print settings window, made on first use.
    ''' </summary>
    Public Shared Function GetPrintDialog() As dlgPrintNew
        If printDialog Is Nothing OrElse printDialog.IsDisposed Then printDialog = New dlgPrintNew()
        Return printDialog
    End Function
End Class

''' <summary>
''' An airway body the model defines: its airway size and, for a pillar, the spacing from pillar
''' to pillar.
''' </summary>
Public Class AirwayBody
    Public Name As String
    Public AirwayWidth As Single
    Public AirwayHeight As Single
    Public PillarToPillar As Single

    Public Overrides Function ToString() As String
        Return Name
    End Function
End Class

''' <summary>
''' The main window's message line.
''' </summary>
Public Class MessageRegion
    Public Property Message As String
End Class

Partial Public Class frmMain
    ''' <summary>The airway bodies the model defines.</summary>
    Public Shared AirwayBodies As New List(Of AirwayBody)
    Public Shared InputBoxRegion As New MessageRegion
End Class

Public NotInheritable Class SeamCombobox
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Lists the bodies that define a pillar (a pillar spacing) in the combo, and in definitions
    ''' the index of the body each combo position shows.
    ''' </summary>
    Public Shared Sub SetupCombo(bodies As List(Of AirwayBody), combo As ComboBox, ByRef definitions As List(Of Integer))
        definitions = New List(Of Integer)
        For i As Integer = 0 To bodies.Count - 1
            If bodies(i).PillarToPillar > 0 Then
                combo.Items.Add(bodies(i))
                definitions.Add(i)
            End If
        Next
    End Sub
End Class
