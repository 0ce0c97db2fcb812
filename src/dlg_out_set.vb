''' <summary>
''' When the dialog loads, fills the two path boxes with the "site" and "copy" subfolders of
''' out_filename, then sets is_load.
''' </summary>
Public Class dlg_out_set
    Public out_filename As String
    Public is_load As Boolean


    Private Sub dlg_out_set_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Callers must set out_filename before showing the dialog, because the paths are built
        ' from it only here.
        txt_site_path.Text = out_filename + "\site"
        txt_copy_path.Text = out_filename + "\copy"
        is_load = True
    End Sub
End Class
