<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FleetEditor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblName = New System.Windows.Forms.Label()
        Me.gridControlStandards = New DevExpress.XtraGrid.GridControl()
        Me.gridViewStandards = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblYear = New System.Windows.Forms.Label()
        Me.cmbYear = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.gridControlVehicles = New DevExpress.XtraGrid.GridControl()
        Me.gridViewVehicles = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblFactor = New System.Windows.Forms.Label()
        Me.spinEditFactor = New DevExpress.XtraEditors.SpinEdit()
        Me.rgVehicleType = New DevExpress.XtraEditors.RadioGroup()
        Me.txtFleetName = New DevExpress.XtraEditors.TextEdit()
        Me.TreeList = New DevExpress.XtraTreeList.TreeList()
        Me.btnDuplicateFleet = New System.Windows.Forms.Button()
        Me.btnDeleteTrack = New System.Windows.Forms.Button()
        Me.btnAddFleet = New System.Windows.Forms.Button()
        Me.btnSelectNone = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.gridControlStandards, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridViewStandards, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridControlVehicles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridViewVehicles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinEditFactor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgVehicleType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFleetName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreeList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnOK, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnCancel, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 631)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1049, 42)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'btnOK
        '
        Me.btnOK.CausesValidation = False
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnOK.Location = New System.Drawing.Point(4, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(516, 36)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.CausesValidation = False
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.Location = New System.Drawing.Point(527, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(518, 36)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(18, 26)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(75, 20)
        Me.lblName.TabIndex = 87
        Me.lblName.Text = "Fleet Name"
        '
        'gridControlStandards
        '
        Me.gridControlStandards.Location = New System.Drawing.Point(529, 23)
        Me.gridControlStandards.MainView = Me.gridViewStandards
        Me.gridControlStandards.Name = "gridControlStandards"
        Me.gridControlStandards.Size = New System.Drawing.Size(523, 466)
        Me.gridControlStandards.TabIndex = 1
        Me.gridControlStandards.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gridViewStandards})
        '
        'gridViewStandards
        '
        Me.gridViewStandards.GridControl = Me.gridControlStandards
        Me.gridViewStandards.Name = "gridViewStandards"
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.Location = New System.Drawing.Point(528, 499)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(37, 20)
        Me.lblYear.TabIndex = 87
        Me.lblYear.Text = "Year"
        '
        'cmbYear
        '
        Me.cmbYear.Location = New System.Drawing.Point(616, 494)
        Me.cmbYear.Name = "cmbYear"
        '
        '
        '
        Me.cmbYear.Properties.IncrementalSearch = True
        Me.cmbYear.Properties.Sorted = True
        Me.cmbYear.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbYear.Size = New System.Drawing.Size(321, 26)
        Me.cmbYear.TabIndex = 88
        '
        'gridControlVehicles
        '
        Me.gridControlVehicles.Location = New System.Drawing.Point(610, 161)
        Me.gridControlVehicles.MainView = Me.gridViewVehicles
        Me.gridControlVehicles.Name = "gridControlVehicles"
        Me.gridControlVehicles.Size = New System.Drawing.Size(18, 22)
        Me.gridControlVehicles.TabIndex = 89
        Me.gridControlVehicles.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gridViewVehicles})
        '
        'gridViewVehicles
        '
        Me.gridViewVehicles.GridControl = Me.gridControlVehicles
        Me.gridViewVehicles.Name = "gridViewVehicles"
        '
        'lblFactor
        '
        Me.lblFactor.AutoSize = True
        Me.lblFactor.Location = New System.Drawing.Point(528, 533)
        Me.lblFactor.Name = "lblFactor"
        Me.lblFactor.Size = New System.Drawing.Size(45, 20)
        Me.lblFactor.TabIndex = 87
        Me.lblFactor.Text = "Factor"
        '
        'spinEditFactor
        '
        Me.spinEditFactor.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinEditFactor.Location = New System.Drawing.Point(616, 528)
        Me.spinEditFactor.Name = "spinEditFactor"
        Me.spinEditFactor.Properties.DisplayFormat.FormatString = "F2"
        Me.spinEditFactor.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinEditFactor.Properties.EditFormat.FormatString = "F2"
        Me.spinEditFactor.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinEditFactor.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.spinEditFactor.Properties.ValidateOnEnterKey = True
        Me.spinEditFactor.Size = New System.Drawing.Size(121, 26)
        Me.spinEditFactor.TabIndex = 88
        '
        'rgVehicleType
        '
        Me.rgVehicleType.Location = New System.Drawing.Point(1, 161)
        Me.rgVehicleType.Name = "rgVehicleType"
        Me.rgVehicleType.Properties.Columns = 2
        Me.rgVehicleType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Diesel"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Battery Electric")})
        Me.rgVehicleType.Size = New System.Drawing.Size(518, 26)
        Me.rgVehicleType.TabIndex = 90
        '
        'txtFleetName
        '
        Me.txtFleetName.Location = New System.Drawing.Point(101, 23)
        Me.txtFleetName.Name = "txtFleetName"
        Me.txtFleetName.Size = New System.Drawing.Size(421, 26)
        Me.txtFleetName.TabIndex = 91
        '
        'TreeList
        '
        Me.TreeList.Location = New System.Drawing.Point(1, 193)
        Me.TreeList.Name = "TreeList"
        Me.TreeList.OptionsPrint.AutoRowWidth = False
        Me.TreeList.OptionsPrint.ExpandAllNodes = False
        Me.TreeList.OptionsPrint.PrintPreview = True
        Me.TreeList.Size = New System.Drawing.Size(518, 293)
        Me.TreeList.TabIndex = 4000
        '
        'btnDuplicateFleet
        '
        Me.btnDuplicateFleet.CausesValidation = False
        Me.btnDuplicateFleet.Location = New System.Drawing.Point(881, 52)
        Me.btnDuplicateFleet.Name = "btnDuplicateFleet"
        Me.btnDuplicateFleet.Size = New System.Drawing.Size(132, 34)
        Me.btnDuplicateFleet.TabIndex = 4002
        Me.btnDuplicateFleet.Tag = "btnDuplicateTrack"
        Me.btnDuplicateFleet.Text = "Copy Fleet"
        '
        'btnDeleteTrack
        '
        Me.btnDeleteTrack.CausesValidation = False
        Me.btnDeleteTrack.Location = New System.Drawing.Point(759, 52)
        Me.btnDeleteTrack.Name = "btnDeleteTrack"
        Me.btnDeleteTrack.Size = New System.Drawing.Size(113, 32)
        Me.btnDeleteTrack.TabIndex = 4003
        Me.btnDeleteTrack.Tag = "btnDeleteTrack"
        Me.btnDeleteTrack.Text = "Delete Fleet"
        '
        'btnAddFleet
        '
        Me.btnAddFleet.CausesValidation = False
        Me.btnAddFleet.Location = New System.Drawing.Point(648, 52)
        Me.btnAddFleet.Name = "btnAddFleet"
        Me.btnAddFleet.Size = New System.Drawing.Size(101, 32)
        Me.btnAddFleet.TabIndex = 4004
        Me.btnAddFleet.Tag = "btnAddObject"
        Me.btnAddFleet.Text = "Add Fleet"
        '
        'btnSelectNone
        '
        Me.btnSelectNone.CausesValidation = False
        Me.btnSelectNone.Location = New System.Drawing.Point(1, 494)
        Me.btnSelectNone.Name = "btnSelectNone"
        Me.btnSelectNone.Size = New System.Drawing.Size(89, 32)
        Me.btnSelectNone.TabIndex = 4005
        Me.btnSelectNone.Tag = "btnEditObject"
        Me.btnSelectNone.Text = "Select none"
        '
        'FleetEditor
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(1055, 676)
        Me.Controls.Add(Me.btnSelectNone)
        Me.Controls.Add(Me.btnAddFleet)
        Me.Controls.Add(Me.btnDeleteTrack)
        Me.Controls.Add(Me.btnDuplicateFleet)
        Me.Controls.Add(Me.TreeList)
        Me.Controls.Add(Me.txtFleetName)
        Me.Controls.Add(Me.rgVehicleType)
        Me.Controls.Add(Me.gridControlVehicles)
        Me.Controls.Add(Me.spinEditFactor)
        Me.Controls.Add(Me.cmbYear)
        Me.Controls.Add(Me.gridControlStandards)
        Me.Controls.Add(Me.lblFactor)
        Me.Controls.Add(Me.lblYear)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "FleetEditor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fleet Editor"
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.gridControlStandards, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridViewStandards, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridControlVehicles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridViewVehicles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinEditFactor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgVehicleType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFleetName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreeList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents btnOK As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents lblName As Label
    Friend WithEvents gridControlStandards As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridViewStandards As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblYear As Label
    Friend WithEvents cmbYear As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents gridControlVehicles As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridViewVehicles As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblFactor As Label
    Friend WithEvents spinEditFactor As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents rgVehicleType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents txtFleetName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TreeList As DevExpress.XtraTreeList.TreeList
    Friend WithEvents btnDuplicateFleet As Button
    Friend WithEvents btnDeleteTrack As Button
    Friend WithEvents btnAddFleet As Button
    Friend WithEvents btnSelectNone As Button
End Class
