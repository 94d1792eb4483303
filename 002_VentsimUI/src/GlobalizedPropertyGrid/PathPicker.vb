Imports System.ComponentModel
Imports System.Drawing.Design

Namespace GlobalizedPropertyGrid

    ''' <summary>
    ''' Property grid editor for a folder: the row's button opens a folder browser that starts at
    ''' the current value; the chosen folder becomes the new value, and Cancel keeps the old one.
    ''' </summary>
    Public Class PathPicker
        Inherits UITypeEditor

        Public Overrides Function GetEditStyle(context As ITypeDescriptorContext) As UITypeEditorEditStyle
            Return UITypeEditorEditStyle.Modal
        End Function

        Public Overrides Function EditValue(context As ITypeDescriptorContext, provider As IServiceProvider, value As Object) As Object
            Using dialog As New FolderBrowserDialog
                If value IsNot Nothing Then dialog.SelectedPath = value.ToString
                If dialog.ShowDialog = DialogResult.OK Then Return dialog.SelectedPath
            End Using
            Return value
        End Function

    End Class

End Namespace
