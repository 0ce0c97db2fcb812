''' <summary>
''' Dialog whose buttons build JavaScript snippets and put them on the clipboard. Handlers that read
''' action_click need a selected item in that list.
''' </summary>
Public Class dlg_js_action

    ''' <summary>
    ''' Must be set by the caller before the dialog is used. If it is Nothing, or nothing is
    ''' selected, SelectedItem.ToString throws.
    ''' </summary>
    Public action_click As ListBox

    ''' <summary>
    ''' Builds the opening of a script block and a numbered function header from the list's current
    ''' selection, then passes the text to the clipboard helper. The script tag and the function
    ''' body are both left open for whatever the user pastes next.
    ''' </summary>
    Private Sub 添加弹出提示_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 添加弹出提示.Click
        ' The number is appended to the function name, so a result of 3 produces "function
        ' tankuang3(){".
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
        ' Each appended line ends with vbCrLf, so the pasted snippet keeps its line breaks in the
        ' target page.
        Dim script As String = ""
        script += "<script language=""javascript"">" & vbCrLf
        script += "function tankuang" & XZSL & "(){" & vbCrLf
        ' The copy runs only after the whole string is built, so a throw from the selection lookup
        ' above means this handler copies nothing.
        Cobra.Research.CopyStringToClipboard(script)

    End Sub
    ''' <summary>
    ''' Emits two statements that look up an element by the id typed in CTZQX and hide it. The id is
    ''' not checked, so an empty or unknown id makes getElementById return null in the browser and
    ''' the second statement fails there.
    ''' </summary>
    Private Sub 隐藏层_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 隐藏层.Click
        Dim script As String = ""
        ' StrConv with VbStrConv.None returns the text unchanged, so the id reaches the script
        ' exactly as typed. BoxNumber is assigned without var, which makes it a page-global in
        ' non-strict script, and each line ends with a tab before the line break.
        script += "BoxNumber=document.getElementById(""" & StrConv(CTZQX.Text, VbStrConv.None) & """);" & vbTab & vbCrLf
        ' Setting visibility to hidden keeps the element's layout space, unlike setting display to
        ' none.
        script += "BoxNumber.style.visibility = ""hidden"";" & vbTab & vbCrLf
        Cobra.Research.CopyStringToClipboard(script)
    End Sub

    ''' <summary>
    ''' Mirrors the hide handler: the lookup line is identical and only the visibility value
    ''' differs, so any change to the lookup must be made in both.
    ''' </summary>
    Private Sub 显示层_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 显示层.Click
        Dim script As String = ""
        script += "BoxNumber=document.getElementById(""" & StrConv(CTZQX.Text, VbStrConv.None) & """);" & vbTab & vbCrLf
        script += "BoxNumber.style.visibility = ""visible"";" & vbTab & vbCrLf
        Cobra.Research.CopyStringToClipboard(script)
    End Sub

    ''' <summary>
    ''' Computes the number from the selection and keeps it only in a local. No text is copied, so
    ''' the click's only effects are the call itself and any exception from the selection lookup.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

    ''' <summary>
    ''' Button2_Click also handles Button2.Click, so each click of Button2 runs both handlers and
    ''' performs the selection lookup twice.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim script As String = ""
        ' confirm returns true only when OK is pressed. The brace is left open for the delete code
        ' pasted after it.
        script += "if  (confirm(""你确定要删除该文件吗？"")) {" & vbCrLf
        Cobra.Research.CopyStringToClipboard(script)
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Dim script As String = ""
        ' 000 is a numeric literal in JavaScript, so the alert shows 0.
        script += "alert(000);" & vbCrLf
        Cobra.Research.CopyStringToClipboard(script)
    End Sub

    ''' <summary>
    ''' Nothing is ever appended to script, so the helper receives an empty string. Button17 and
    ''' Button14 behave the same way.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim script As String = ""
        Cobra.Research.CopyStringToClipboard(script)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim script As String = ""
        Cobra.Research.CopyStringToClipboard(script)
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim script As String = ""
        Cobra.Research.CopyStringToClipboard(script)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Same shape as Button1_Click: it reads the selection through action_click and keeps the
        ' computed number in a local only.
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim XZSL As Integer = Cobra.Research.ChinaLoveYSHZS(action_click.SelectedItem.ToString)
    End Sub

End Class
