<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class dlgError
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
    End Sub
    Friend WithEvents btnClose As Windows.Forms.Button
    Friend WithEvents btnEditForm As Windows.Forms.Button
    Friend WithEvents BtnSelect As Windows.Forms.Button
    Friend WithEvents btnSim As Windows.Forms.Button
    Friend WithEvents MenuStripEx1 As MenuStripEx
    Friend WithEvents errorList As DevExpress.XtraTreeList.TreeList
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents btnColourErrors As Windows.Forms.Button
    Friend WithEvents chkFilterHidden As Windows.Forms.CheckBox
End Class
