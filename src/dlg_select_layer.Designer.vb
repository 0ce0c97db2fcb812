<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlg_select_layer
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.CutControl = New welvidor.CutControl
        Me.CutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CutControl.Name = "CutControl"
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.CutControl)
        Me.Name = "dlg_select_layer"
        Me.Text = "图层"
    End Sub
    Friend WithEvents CutControl As welvidor.CutControl
End Class
