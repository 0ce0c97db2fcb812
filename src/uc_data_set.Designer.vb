<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_data_set
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents tv_data As System.Windows.Forms.TreeView
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents dgc_is_selected As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_Field As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_Type As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_Len As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_Key As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_caption As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_FormShow As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_EditType As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand21 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bgc_caption1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_tip As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bgc_minLen As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_maxLen As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_multi As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_password As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_upload As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gbc_uploadVedio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_html As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_htmlEditorMini As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand22 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bgc_Mask As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bgc_comboxValue As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_comboxTable As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents dgc_comboxTableRelationField As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents dgc_comboxTableTitleField As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_comboxTableOrderbyField As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents dgc_comboxTabletjField As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bgc_listValue As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_listTable As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_listTableRelationField As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_listTableTitleField As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_listTabletjField As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_listTableOrderbyField As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bgc_optionValue As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bgc_checkValue As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_checkTable As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_checkTableRelationField As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_checkTableTitleField As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_checkTableOrderbyField As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_checkTabletjField As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bgc_js As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_jsnull As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_jsEmail As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_jsurl As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gbc_jsprovince As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_jscity As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_jsIdCardNo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_jsbank As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bgc_add As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_addValue As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_addCheckExist As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bgc_edit As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_editValue As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_editCheckExist As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand14 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bgc_view As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand15 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bgc_dataListShow As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_dg_left_fix As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_viewValue As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_create_sort_code As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_orderby As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_seekby As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_ad_seekby As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_listTable_url As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand23 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bgc_isDialog As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_dialog_form As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_dialog_field As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_dialog_table As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bgc_dialog_title_field As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents DataGrid3 As System.Windows.Forms.DataGrid
    Friend WithEvents CMS_data_cell_set As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 选择填充字段ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自动填充code组合框ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 选择填充codeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 选择填充从本数据集中获取ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全选JSToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全不选JSToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 反选JSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 清除组合框ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_table As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 删除此表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 复制此表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 删除此字段ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 增加字段ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 上移此字段ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 下移此字段ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 全选ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全不选ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 反选ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 刷新ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Public WithEvents txtViewFile As System.Windows.Forms.TextBox
    Public WithEvents aspModifyFile As System.Windows.Forms.TextBox
    Public WithEvents aspfile As System.Windows.Forms.TextBox
    Private WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Private WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Private WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Private WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Private WithEvents RepositoryItemMemoExEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Private WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Private WithEvents RepositoryItemImageComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Private WithEvents RepositoryItemPopupContainerEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
End Class
