''' <summary>
''' Ties the dialog's OK button to four text boxes: each box's TextChanged handler enables OK when
''' that box holds text and disables it when the box is empty.
''' </summary>
Public Class dlg_out_all

    ''' <summary>
    ''' Only this box is checked, so the latest edit in any of the four boxes sets OK's state; for
    ''' example, clearing this box disables OK even when the other three hold text.
    ''' </summary>
    Private Sub txt_new_view_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_new_view.TextChanged
        If txt_new_view.Text = "" Then
            OK_Button.Enabled = False
        Else
            OK_Button.Enabled = True
        End If
    End Sub

    Private Sub txt_news_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_news.TextChanged
        If txt_news.Text = "" Then
            OK_Button.Enabled = False
        Else
            OK_Button.Enabled = True
        End If
    End Sub

    Private Sub txt_pics_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_pics.TextChanged
        If txt_pics.Text = "" Then
            OK_Button.Enabled = False
        Else
            OK_Button.Enabled = True
        End If
    End Sub

    Private Sub txt_inner_page_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_inner_page.TextChanged
        If txt_inner_page.Text = "" Then
            OK_Button.Enabled = False
        Else
            OK_Button.Enabled = True
        End If
    End Sub
End Class
