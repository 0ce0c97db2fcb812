<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_tab_item_all
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Uc_tab_item1 = New welvidor.uc_tab_item
        Me.Uc_div_edit1 = New welvidor.uc_div_edit
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Uc_tab_item1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Uc_div_edit1)
        Me.SplitContainer1.Size = New System.Drawing.Size(888, 462)
        Me.SplitContainer1.SplitterDistance = 178
        Me.SplitContainer1.TabIndex = 0
        '
        'Uc_tab_item1
        '
        Me.Uc_tab_item1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc_tab_item1.Location = New System.Drawing.Point(0, 0)
        Me.Uc_tab_item1.Name = "Uc_tab_item1"
        Me.Uc_tab_item1.Size = New System.Drawing.Size(178, 462)
        Me.Uc_tab_item1.TabIndex = 0
        '
        'Uc_div_edit1
        '
        Me.Uc_div_edit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc_div_edit1.Location = New System.Drawing.Point(0, 0)
        Me.Uc_div_edit1.Name = "Uc_div_edit1"
        Me.Uc_div_edit1.Size = New System.Drawing.Size(706, 462)
        Me.Uc_div_edit1.TabIndex = 0
        '
        'uc_tab_item_all
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "uc_tab_item_all"
        Me.Size = New System.Drawing.Size(888, 462)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Uc_tab_item1 As welvidor.uc_tab_item
    Friend WithEvents Uc_div_edit1 As welvidor.uc_div_edit

End Class
