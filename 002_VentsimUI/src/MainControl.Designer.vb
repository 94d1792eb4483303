<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainControl
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SplitContainerFull = New System.Windows.Forms.SplitContainer()
        Me.SplitContainerTop = New System.Windows.Forms.SplitContainer()
        Me.SplitContainerBottom = New System.Windows.Forms.SplitContainer()
        CType(Me.SplitContainerFull, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerFull.Panel1.SuspendLayout()
        Me.SplitContainerFull.Panel2.SuspendLayout()
        Me.SplitContainerFull.SuspendLayout()
        CType(Me.SplitContainerTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerTop.Panel1.SuspendLayout()
        Me.SplitContainerTop.Panel2.SuspendLayout()
        Me.SplitContainerTop.SuspendLayout()
        CType(Me.SplitContainerBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerBottom.Panel1.SuspendLayout()
        Me.SplitContainerBottom.Panel2.SuspendLayout()
        Me.SplitContainerBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainerFull
        '
        Me.SplitContainerFull.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainerFull.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerFull.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerFull.Name = "SplitContainerFull"
        Me.SplitContainerFull.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainerFull.Panel1
        '
        Me.SplitContainerFull.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainerFull.Panel1.Controls.Add(Me.SplitContainerTop)
        '
        'SplitContainerFull.Panel2
        '
        Me.SplitContainerFull.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainerFull.Panel2.Controls.Add(Me.SplitContainerBottom)
        Me.SplitContainerFull.Size = New System.Drawing.Size(271, 212)
        Me.SplitContainerFull.SplitterDistance = 126
        Me.SplitContainerFull.SplitterWidth = 1
        Me.SplitContainerFull.TabIndex = 0
        '
        'SplitContainerTop
        '
        Me.SplitContainerTop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainerTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerTop.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerTop.Name = "SplitContainerTop"
        '
        'SplitContainerTop.Panel1
        '
        Me.SplitContainerTop.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'SplitContainerTop.Panel2
        '
        Me.SplitContainerTop.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainerTop.Size = New System.Drawing.Size(123, 122)
        Me.SplitContainerTop.SplitterDistance = 60
        Me.SplitContainerTop.SplitterWidth = 1
        Me.SplitContainerTop.TabIndex = 0
        '
        'SplitContainerBottom
        '
        Me.SplitContainerBottom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainerBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerBottom.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerBottom.Name = "SplitContainerBottom"
        '
        'SplitContainerBottom.Panel1
        '
        Me.SplitContainerBottom.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'SplitContainerBottom.Panel2
        '
        Me.SplitContainerBottom.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainerBottom.Size = New System.Drawing.Size(123, 83)
        Me.SplitContainerBottom.SplitterDistance = 40
        Me.SplitContainerBottom.SplitterWidth = 1
        Me.SplitContainerBottom.TabIndex = 0
        '
        'MainControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(4.0!, 4.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.SplitContainerFull)
        Me.Name = "MainControl"
        Me.Size = New System.Drawing.Size(271, 212)
        Me.SplitContainerFull.Panel1.ResumeLayout(False)
        Me.SplitContainerFull.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerFull, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerFull.ResumeLayout(False)
        Me.SplitContainerTop.Panel1.ResumeLayout(False)
        Me.SplitContainerTop.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerTop.ResumeLayout(False)
        Me.SplitContainerBottom.Panel1.ResumeLayout(False)
        Me.SplitContainerBottom.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainerFull As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainerTop As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainerBottom As System.Windows.Forms.SplitContainer

End Class
