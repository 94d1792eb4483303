<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PropertyGridEditBase
  Inherits System.Windows.Forms.UserControl

  'UserControl overrides dispose to clean up the component list.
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

  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponent()
    Me.propertyGrid = New DevExpress.XtraVerticalGrid.PropertyGridControl()
    CType(Me.propertyGrid, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'propertyGrid
    '
    Me.propertyGrid.Name = "propertyGrid"
    '
    'PropertyGridEditBase
    '
    Me.Controls.Add(Me.propertyGrid)
    Me.Name = "PropertyGridEditBase"
    CType(Me.propertyGrid, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub

  Friend WithEvents propertyGrid As DevExpress.XtraVerticalGrid.PropertyGridControl

End Class
