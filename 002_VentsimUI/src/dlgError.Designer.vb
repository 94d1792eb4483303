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
        Me.components = New System.ComponentModel.Container()
        Me.MenuStripEx1 = New MenuStripEx()
        Me.errorList = New DevExpress.XtraTreeList.TreeList()
        Me.colObject = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colColour = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDeposit = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colRange = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colMessage = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colRecordID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.btnEditForm = New System.Windows.Forms.Button()
        Me.BtnSelect = New System.Windows.Forms.Button()
        Me.btnSim = New System.Windows.Forms.Button()
        Me.btnColourErrors = New System.Windows.Forms.Button()
        Me.chkFilterHidden = New System.Windows.Forms.CheckBox()
        CType(Me.errorList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStripEx1
        '
        Me.MenuStripEx1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripEx1.Name = "MenuStripEx1"
        Me.MenuStripEx1.Size = New System.Drawing.Size(584, 24)
        Me.MenuStripEx1.TabIndex = 0
        '
        'errorList
        '
        Me.colObject.Caption = "Object"
        Me.colObject.FieldName = "ObjectName"
        Me.colObject.Name = "colObject"
        Me.colObject.VisibleIndex = 0
        Me.colColour.Caption = "Colour"
        Me.colColour.FieldName = "ColourValue"
        Me.colColour.Name = "colColour"
        Me.colColour.Visible = False
        Me.colDeposit.Caption = "Item"
        Me.colDeposit.FieldName = "DepositID"
        Me.colDeposit.Name = "colDeposit"
        Me.colDeposit.VisibleIndex = 1
        Me.colRange.Caption = "Range"
        Me.colRange.FieldName = "range"
        Me.colRange.Name = "colRange"
        Me.colRange.VisibleIndex = 2
        Me.colMessage.Caption = "Message"
        Me.colMessage.FieldName = "Message"
        Me.colMessage.Name = "colMessage"
        Me.colMessage.VisibleIndex = 3
        Me.colRecordID.Caption = "Record"
        Me.colRecordID.FieldName = "RecordID"
        Me.colRecordID.Name = "colRecordID"
        Me.colRecordID.Visible = False
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = False
        Me.errorList.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colObject, Me.colColour, Me.colDeposit, Me.colRange, Me.colMessage, Me.colRecordID, Me.colID})
        Me.errorList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.errorList.Location = New System.Drawing.Point(12, 30)
        Me.errorList.Name = "errorList"
        Me.errorList.OptionsView.ShowCheckBoxes = True
        Me.errorList.Size = New System.Drawing.Size(560, 300)
        Me.errorList.TabIndex = 1
        '
        'buttons
        '
        Me.btnEditForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEditForm.Location = New System.Drawing.Point(12, 340)
        Me.btnEditForm.Name = "btnEditForm"
        Me.btnEditForm.Size = New System.Drawing.Size(75, 23)
        Me.btnEditForm.TabIndex = 2
        Me.btnEditForm.Text = "Edit"
        Me.btnEditForm.Visible = False
        Me.BtnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnSelect.Location = New System.Drawing.Point(93, 340)
        Me.BtnSelect.Name = "BtnSelect"
        Me.BtnSelect.Size = New System.Drawing.Size(75, 23)
        Me.BtnSelect.TabIndex = 3
        Me.BtnSelect.Text = "Select"
        Me.BtnSelect.Visible = False
        Me.btnSim.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSim.Location = New System.Drawing.Point(174, 340)
        Me.btnSim.Name = "btnSim"
        Me.btnSim.Size = New System.Drawing.Size(75, 23)
        Me.btnSim.TabIndex = 4
        Me.btnSim.Text = "Simulate"
        Me.btnColourErrors.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnColourErrors.Location = New System.Drawing.Point(255, 340)
        Me.btnColourErrors.Name = "btnColourErrors"
        Me.btnColourErrors.Size = New System.Drawing.Size(90, 23)
        Me.btnColourErrors.TabIndex = 5
        Me.btnColourErrors.Text = "Colour Errors"
        Me.chkFilterHidden.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkFilterHidden.AutoSize = True
        Me.chkFilterHidden.Location = New System.Drawing.Point(355, 344)
        Me.chkFilterHidden.Name = "chkFilterHidden"
        Me.chkFilterHidden.TabIndex = 6
        Me.chkFilterHidden.Text = "Filter hidden"
        '
        'dlgError
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 371)
        Me.Controls.Add(Me.chkFilterHidden)
        Me.Controls.Add(Me.btnColourErrors)
        Me.Controls.Add(Me.btnSim)
        Me.Controls.Add(Me.BtnSelect)
        Me.Controls.Add(Me.btnEditForm)
        Me.Controls.Add(Me.errorList)
        Me.Controls.Add(Me.MenuStripEx1)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStripEx1
        Me.Name = "dlgError"
        Me.ShowInTaskbar = False
        Me.Text = "Warnings and Errors"
        CType(Me.errorList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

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
    Friend WithEvents colObject As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colColour As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDeposit As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colRange As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colMessage As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colRecordID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colID As DevExpress.XtraTreeList.Columns.TreeListColumn
End Class
