''' <summary>
''' On closing, a top-level instance becomes non-top-level and hidden; other instances are left
''' unchanged.
''' </summary>
Public Class DataTableDialog

    Private Sub DataTableDialog_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing

        If Me.TopLevel Then
            Me.TopLevel = False
            Me.Visible = False
        End If
    End Sub
End Class
