''' <summary>
''' One entry of a code table: its code, name and table. Tag "add" inserts it into sys_catal on
''' 保存, "edit" renames the entry with that code.
''' </summary>
Public Class frmParam_Detail
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_code As New TextBox
    Friend WithEvents txt_name As New TextBox
    Friend WithEvents lbl_table_name As New Label
    Friend WithEvents bt_save As New Button

    ''' <summary>
    ''' Builds the layout in code: the captions for table, code and name are stacked 30 pixels apart
    ''' at y 15, 45 and 75, each beside its label or box.
    ''' </summary>
    Public Sub New()
        Dim labels() As String = {"表", "代码", "名称"}
        For i As Integer = 0 To 2
            Me.Controls.Add(New Label With {.Text = labels(i), .Location = New Point(12, 15 + i * 30), .AutoSize = True})
        Next
        lbl_table_name.Location = New Point(60, 15)
        lbl_table_name.AutoSize = True
        txt_code.Location = New Point(60, 42)
        txt_name.Location = New Point(60, 72)
        txt_name.Width = 200
        bt_save.Text = "保存"
        bt_save.Location = New Point(60, 105)
        Me.Controls.AddRange(New Control() {lbl_table_name, txt_code, txt_name, bt_save})
        Me.ClientSize = New Size(290, 145)
        Me.AcceptButton = bt_save
        Me.Text = "代码表项"
    End Sub

    Private Sub bt_save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt_save.Click
        ' The table name is qualified with the database that the DatabaseName setting names; only
        ' the values travel as the parameters @p0 to @p2.
        Dim table As String = GetConfig("DatabaseName") & ".dbo.sys_catal"
        If Me.Tag = "add" Then
            ' CInt throws when the code box does not hold a whole number, so nothing is written.
            cls_db.ExecSQL("insert into " & table & " (Code, Name, table_name) values (@p0, @p1, @p2)", CInt(txt_code.Text), txt_name.Text, lbl_table_name.Text)
        Else
            ' Any Tag other than "add" updates: the code and table pick the row, and only the name
            ' changes.
            cls_db.ExecSQL("update " & table & " set Name = @p1 where table_name = @p2 and Code = @p0", CInt(txt_code.Text), txt_name.Text, lbl_table_name.Text)
        End If
        Me.Close()
    End Sub
End Class
