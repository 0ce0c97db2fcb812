''' <summary>
''' Saves this panel's six setting controls whenever one of them commits a change, whether by its
''' esc_change event, losing focus, a click or a selection change. Each handler calls save_property
''' with the "bcastr4.xml" key, which hands all six controls to a save_css_property_cls writer bound
''' to a path under the current DivCssTool3.LooKs folder.
''' </summary>
Public Class bcastr4

    Public ToolStripStatusLabel1 As ToolStripStatusLabel

    Public Sub save_property(ByVal field As String)
        ' The writer is created before the key is checked, so it is built even for keys that add
        ' nothing.
        Dim ins As New save_css_property_cls(Application.StartupPath & "\div+css工具3\divcsstool\save" & DivCssTool3.LooKs & "\bcastr4.xml", "bcastr4")
        Select Case field
            Case "bcastr4.xml" '保存数据
                ins.WritePath &= "bcastr4.xml"
                ' All six controls are added on every save, not just the one that changed.
                ins.AddItem("is_swf_switch_button_color", is_swf_switch_button_color)
                ins.AddItem("is_swf_files", is_swf_files)
                ins.AddItem("is_swf_switch_bg_color", is_swf_switch_bg_color)
                ins.AddItem("is_swf_switch_color", is_swf_switch_color)
                ins.AddItem("is_swf_show_title", is_swf_show_title)
                ins.AddItem("is_swf_switch_content_type", is_swf_switch_content_type)
            ' These three keys add no items.
            Case "bcastr4.ascx"
            Case "bcastr4.ascx.vb"
            Case "bcastr4.ascx.designer.vb"
        End Select
    End Sub

    Private Sub is_swf_switch_button_color_esc_change(ByVal sender As Object, ByVal e As System.EventArgs) Handles is_swf_switch_button_color.esc_change
        save_property("bcastr4.xml")
    End Sub

    ''' <summary>
    ''' The text box saves when focus leaves it, not on each keystroke.
    ''' </summary>
    Private Sub is_swf_files_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles is_swf_files.LostFocus
        save_property("bcastr4.xml")
    End Sub

    Private Sub is_swf_switch_bg_color_esc_change(ByVal sender As Object, ByVal e As System.EventArgs) Handles is_swf_switch_bg_color.esc_change
        save_property("bcastr4.xml")
    End Sub

    Private Sub is_swf_switch_color_esc_change(ByVal sender As Object, ByVal e As System.EventArgs) Handles is_swf_switch_color.esc_change
        save_property("bcastr4.xml")
    End Sub

    Private Sub is_swf_show_title_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles is_swf_show_title.Click
        save_property("bcastr4.xml")
    End Sub

    Private Sub is_swf_switch_content_type_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles is_swf_switch_content_type.SelectedIndexChanged
        save_property("bcastr4.xml")
    End Sub
End Class
