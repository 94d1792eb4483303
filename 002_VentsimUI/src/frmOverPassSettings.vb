' Imports drawing, Windows Forms and VentsimNoteForms namespaces for frmOverPassSettings, which
' declares a private LoadData routine and private click handlers for btnCancel, btnOk, btnPreset
' and btnUpLeakAddPreset, each with no statements.
#Region " Imports "

Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.Drawing
Imports VentsimNoteForms

#End Region 'Imports

Public Class frmOverPassSettings

    Private Sub btnCancel_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LoadData()

    End Sub


    Private Sub btnOk_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnPreset_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnUpLeakAddPreset_Click(sender As Object, e As EventArgs)

    End Sub

End Class
