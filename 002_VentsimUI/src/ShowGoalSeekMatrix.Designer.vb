Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShowGoalSeekMatrix
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gridMatrix = New DevExpress.XtraGrid.GridControl()
        Me.GridViewMatrix = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.CategoryEditor = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.PropertyEditor = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AdjusterLabel = New NinetyDegreeRotatedLabel()
        CType(Me.gridMatrix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewMatrix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropertyEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridMatrix
        '
        Me.gridMatrix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridMatrix.Location = New System.Drawing.Point(0, 0)
        Me.gridMatrix.MainView = Me.GridViewMatrix
        Me.gridMatrix.Name = "gridMatrix"
        Me.gridMatrix.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.CategoryEditor, Me.PropertyEditor})
        Me.gridMatrix.Size = New System.Drawing.Size(661, 279)
        Me.gridMatrix.TabIndex = 0
        Me.gridMatrix.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewMatrix})
        '
        'GridViewMatrix
        '
        Me.GridViewMatrix.GridControl = Me.gridMatrix
        Me.GridViewMatrix.Name = "GridViewMatrix"
        '
        'CategoryEditor
        '
        Me.CategoryEditor.AutoHeight = False
        Me.CategoryEditor.Name = "CategoryEditor"
        '
        'PropertyEditor
        '
        Me.PropertyEditor.AutoHeight = False
        Me.PropertyEditor.Name = "PropertyEditor"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(280, 299)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Targets (Columns)"
        '
        'AdjusterLabel
        '
        Me.AdjusterLabel.Location = New System.Drawing.Point(19, 102)
        Me.AdjusterLabel.Name = "AdjusterLabel"
        Me.AdjusterLabel.RotationAngle = 270
        Me.AdjusterLabel.Size = New System.Drawing.Size(73, 16)
        Me.AdjusterLabel.TabIndex = 2
        Me.AdjusterLabel.Text = "Adjusters (Rows)"
        '
        'ShowGoalSeekMatrix
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 279)
        Me.Controls.Add(Me.AdjusterLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.gridMatrix)
        Me.Name = "ShowGoalSeekMatrix"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Goal Seek"
        CType(Me.gridMatrix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewMatrix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropertyEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gridMatrix As GridControl
    Friend WithEvents GridViewMatrix As GridView
    Friend WithEvents CategoryEditor As RepositoryItemLookUpEdit
    Friend WithEvents PropertyEditor As RepositoryItemLookUpEdit
    Friend WithEvents Label1 As Label
    Friend WithEvents AdjusterLabel As NinetyDegreeRotatedLabel
End Class
