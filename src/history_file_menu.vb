Imports System.Windows.Forms

Public Class history_file_menu
    Public cut_full_file_name As String
    Public cut_file_name As String
    Private Const max_recent_files As Integer = 10
    ''' <summary>
    ''' Nothing in this class assigns these public references, so each stays Nothing until it is set
    ''' from outside.
    ''' </summary>
    Public mLastFile As ToolStripMenuItem
    Public form As Form
    Public TreeView1 As TreeView
    Public Ctl_cut1 As CutControl
    Public lbl_tip As Label
    Public SaveFileDialog1 As SaveFileDialog
    Public SaveFileDialog2 As SaveFileDialog
    Public FolderBrowserDialog1 As FolderBrowserDialog
    Public TextBox1 As RichTextBox
    Public rtb_css As RichTextBox
    Public file_name As ToolStripTextBox
    Public file_ext As ToolStripComboBox


    Sub init()


    End Sub

    ''' <summary>
    ''' Has the standard event-handler signature, so it can be attached to menu items' Click events.
    ''' Its body does nothing.
    ''' </summary>
    Public Sub ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
   
    End Sub

    Sub ReadRecentFiles()

    End Sub


End Class
