Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SlowSolveForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.gridTargetCombinations = New DevExpress.XtraGrid.GridControl()
        Me.GridViewTargetCombinations = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CategoryEditor = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.PropertyEditor = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.gridTargetCombinations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewTargetCombinations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropertyEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridTargetCombinations
        '
        Me.gridTargetCombinations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridTargetCombinations.Location = New System.Drawing.Point(0, 0)
        Me.gridTargetCombinations.MainView = Me.GridViewTargetCombinations
        Me.gridTargetCombinations.Name = "gridTargetCombinations"
        Me.gridTargetCombinations.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.CategoryEditor, Me.PropertyEditor})
        Me.gridTargetCombinations.Size = New System.Drawing.Size(420, 211)
        Me.gridTargetCombinations.TabIndex = 0
        Me.gridTargetCombinations.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewTargetCombinations})
        '
        'GridViewTargetCombinations
        '
        Me.GridViewTargetCombinations.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colName, Me.colStatus})
        Me.GridViewTargetCombinations.GridControl = Me.gridTargetCombinations
        Me.GridViewTargetCombinations.Name = "GridViewTargetCombinations"
        '
        'colName
        '
        Me.colName.Caption = "Adjuster Combination"
        Me.colName.FieldName = "Adjusters"
        Me.colName.Name = "colName"
        Me.colName.OptionsColumn.ReadOnly = True
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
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
        'colStatus
        '
        Me.colStatus.Caption = "Status"
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.OptionsColumn.ReadOnly = True
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 1
        '
        'SlowSolveForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 211)
        Me.Controls.Add(Me.gridTargetCombinations)
        Me.Name = "SlowSolveForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Goal Seek Target Combinations"
        CType(Me.gridTargetCombinations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewTargetCombinations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropertyEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gridTargetCombinations As GridControl
    Friend WithEvents GridViewTargetCombinations As GridView
    Friend WithEvents colName As GridColumn
    Friend WithEvents CategoryEditor As RepositoryItemLookUpEdit
    Friend WithEvents PropertyEditor As RepositoryItemLookUpEdit
    Friend WithEvents colStatus As GridColumn
End Class
