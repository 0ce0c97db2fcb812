''' <summary>
''' Form class that exposes flag, id and init_cataid as public fields and keeps a private string and
''' DataTable; its load, save-click and label-click handlers contain no statements.
''' </summary>
Public Class codeAdd
    Public flag As String
    Public id As Integer
    Dim column1 As String
    Dim column1_list As DataTable
    Public init_cataid As String

    Private Sub bt_save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt_save.Click

    End Sub

    Private Sub codeAdd_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label7.Click

    End Sub

End Class
