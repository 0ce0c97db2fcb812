#Region " Imports "

Imports System.IO
Imports welvidor.Etier.IconHelper

#End Region
Public Class recent_file_menu

#Region " Variables "

    ''' <summary>
    ''' Full path of the stored list file. It is set in init from the per-user application data
    ''' folder and stays unset until init runs.
    ''' </summary>
    Private RecentFilesPath As String
    Private RecentFilesFolder As String
    ''' <summary>
    ''' Caps the stored list; WriteRecentFiles drops any entries past this many.
    ''' </summary>
    Private Const MAX_RECENT_FILES As Integer = 10
    ''' <summary>
    ''' Its drop-down holds one item per recent file, with the item's Tag carrying the full path.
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

#End Region

    Sub New()

    End Sub
    ''' <summary>
    ''' mLastFile must be set before this is called, since reading fills its drop-down.
    ''' </summary>
    Sub init()

        ' The folder is created here so that the first write to RecentFilesPath can succeed.
        RecentFilesFolder = Path.Combine(Application.UserAppDataPath, "Recent Files")
        RecentFilesPath = Path.Combine(RecentFilesFolder, w3m_txt)
        If Not Directory.Exists(RecentFilesFolder) Then
            Directory.CreateDirectory(RecentFilesFolder)
        End If

        ReadRecentFiles()

    End Sub

    Public Sub ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Tag holds the full path set by add or ReadRecentFiles; the item's text is only the file
        ' name.
        Dim strFile As String = DirectCast(DirectCast(sender, ToolStripMenuItem).Tag, String)

        ' form is typed as Form, so openInto is a late-bound call resolved at run time on the
        ' actual form object.
        CObj(form).openInto(strFile)

    End Sub

    ''' <summary>
    ''' This changes only the menu, not the stored list, and adds at the end.
    ''' </summary>
    Public Sub add(ByVal fn As String)
        ' Matching on full paths in the Tags lets same-named files from different folders each get
        ' an item.
        For Each m As ToolStripMenuItem In mLastFile.DropDownItems
            If CStr(m.Tag) = fn Then
                Return
            End If
        Next
        Dim t As String = Path.GetFileName(fn)
        Dim m1 As New ToolStripMenuItem(t)
        AddHandler m1.Click, AddressOf ToolStripMenuItem_Click
        m1.Tag = fn
        mLastFile.DropDownItems.Add(m1)
    End Sub

    Public Sub WriteRecentFiles(ByVal FileName As String)
        If FileName.isempty Then
            Return
        End If
        Dim intFileCount As Integer
        Dim strFiles() As String
        Dim FileArrayList As ArrayList

        If File.Exists(RecentFilesPath) Then

            strFiles = file_lib.ReadAllLines(RecentFilesPath)
            FileArrayList = New ArrayList(strFiles)
            ' Removing and then inserting at index 0 moves an existing path to the top without
            ' duplicating it; for example, [a,b,c] written with b becomes [b,a,c].
            If FileArrayList.Contains(FileName) Then FileArrayList.Remove(FileName)

            FileArrayList.Insert(0, FileName)

            intFileCount = FileArrayList.Count
            ' With 11 entries after the insert, RemoveRange(10, 1) drops the oldest one, leaving
            ' 10.
            If intFileCount > MAX_RECENT_FILES Then
                FileArrayList.RemoveRange(MAX_RECENT_FILES, intFileCount - MAX_RECENT_FILES)
            End If
            strFiles = DirectCast(FileArrayList.ToArray(GetType(String)), String())
            file_lib.WriteAllLines(RecentFilesPath, strFiles)
        Else
            ' With no stored list yet, the file is created with this path as its only line.
            File.AppendAllText(RecentFilesPath, FileName & rn)
        End If

    End Sub

    Public Sub ReadRecentFiles()

        If Not File.Exists(RecentFilesPath) Then
            Return
        End If

        Dim strRecentFiles() As String = file_lib.ReadAllLines(RecentFilesPath)

        If strRecentFiles Is Nothing OrElse strRecentFiles.Length = 0 Then Return

        For Each strFile As String In strRecentFiles

            ' Blank lines are skipped so they never become empty menu items.
            If Len(strFile) > 0 Then

                Dim strName As String = Path.GetFileName(strFile)
                Dim tsmiNew As ToolStripMenuItem = New ToolStripMenuItem(strName)
                tsmiNew.Tag = strFile
                AddHandler tsmiNew.Click, AddressOf ToolStripMenuItem_Click

                ' Items are added in file order, so the path written most recently appears first.
                mLastFile.DropDownItems.Add(tsmiNew)

            End If

        Next

    End Sub
    Public Function InRecentFiles(ByVal strFile As String) As Integer
        'This function determines if an item is present in the recent files menu
        Dim tsmiArray As ArrayList = makearraylist(mLastFile.DropDownItems)
        ' ArrayList.IndexOf returns -1 when no element equals strFile.
        Return tsmiArray.IndexOf(strFile)

    End Function

    Public Sub ClearRecentFiles()

        mLastFile.DropDownItems.Clear()
        ' The list file is kept but emptied, so the next ReadRecentFiles adds no items.
        file_lib.WriteAllLines(RecentFilesPath, New String() {})

    End Sub

    Public Sub UpdateRecentFiles(ByVal fIndex As Integer)
    End Sub

End Class
