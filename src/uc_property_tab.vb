''' <summary>
''' Editor for the tab settings. save_property writes into the table of a given field, while
''' deal_show reads from the current one.
''' </summary>
Public Class uc_property_tab

    Public ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel

    ''' <summary>
    ''' 将控件的值保存到指定字段的属性表中
    ''' </summary>
    Public Sub save_property(ByVal field As String)

        '标签样式
        If Me.is_html_tab.Checked = False Then
            ' The two presence checkboxes are stored as the strings "是"/"否", and deal_show
            ' compares them against "否".
            gclass.setHash(field, "is_html_tab", "否")
        Else
            ' Only the unchecked state produces 否, so a save followed by a reload gives back the
            ' same box state in both cases.
            gclass.setHash(field, "is_html_tab", "是")
        End If
        ' Image paths are trimmed when saved, but deal_show writes them back as stored, so spaces
        ' typed around a path are gone after one save and reload.
        gclass.setHash(field, "is_html_tab_bg", Me.is_html_tab_bg.img_path.Text.Trim)
        ' Numeric editors store their Value as is; deal_show assigns the stored value straight
        ' back to Value and relies on implicit conversion from what getHash returns.
        gclass.setHash(field, "is_html_tab_captions_total_width", Me.is_html_tab_captions_total_width.Value)
        ' The selected item itself is stored, but deal_show restores it through its ToString, so a
        ' selection comes back only when an item in the list equals that string.
        gclass.setHash(field, "is_html_tab_captions_position", Me.is_html_tab_captions_position.SelectedItem)

        ' Colors are read from the BackColor of each picker's text_color swatch, and deal_show
        ' restores them onto that same property, so both directions go through the swatch.
        gclass.setHash(field, "is_html_tab_caption_bg_color", Me.is_html_tab_caption_bg_color.text_color.BackColor)
        gclass.setHash(field, "is_html_tab_caption_bg", Me.is_html_tab_caption_bg.img_path.Text.Trim)

        gclass.setHash(field, "is_html_tab_caption_width", Me.is_html_tab_caption_width.Value) '宽度
        gclass.setHash(field, "is_html_tab_caption_height", Me.is_html_tab_caption_height.Value())
        gclass.setHash(field, "is_html_tab_caption_padding_up", Me.is_html_tab_caption_padding_up.Value)
        gclass.setHash(field, "is_html_tab_caption_pre_width", Me.is_html_tab_caption_pre_width.Value)
        gclass.setHash(field, "is_html_tab_caption_pre_height", Me.is_html_tab_caption_pre_height.Value)

        gclass.setHash(field, "is_html_tab_caption_not_selected_bg_color", Me.is_html_tab_caption_not_selected_bg_color.text_color.BackColor)
        gclass.setHash(field, "is_html_tab_caption_not_selected_bg_img", Me.is_html_tab_caption_not_selected_bg_img.img_path.Text.Trim)
        gclass.setHash(field, "is_html_tab_caption_not_selected_font_size", Me.is_html_tab_caption_not_selected_font_size.Value)
        gclass.setHash(field, "is_html_tab_caption_not_selected_font_color", Me.is_html_tab_caption_not_selected_font_color.text_color.BackColor)
        gclass.setHash(field, "is_html_tab_caption_not_selected_font_bold", Me.is_html_tab_caption_not_selected_font_bold.Checked)

        gclass.setHash(field, "is_html_tab_caption_selected_bg_color", Me.is_html_tab_caption_selected_bg_color.text_color.BackColor)
        gclass.setHash(field, "is_html_tab_caption_selected_bg_img", Me.is_html_tab_caption_selected_bg_img.img_path.Text.Trim)
        gclass.setHash(field, "is_html_tab_caption_selected_font_size", Me.is_html_tab_caption_selected_font_size.Value)
        gclass.setHash(field, "is_html_tab_caption_selected_font_color", Me.is_html_tab_caption_selected_font_color.text_color.BackColor)
        gclass.setHash(field, "is_html_tab_caption_selected_font_bold", Me.is_html_tab_caption_selected_font_bold.Checked)

        gclass.setHash(field, "is_html_tab_caption_space_bg", Me.is_html_tab_caption_space_bg.img_path.Text.Trim)
        gclass.setHash(field, "is_html_tab_caption_space_bg_color", Me.is_html_tab_caption_space_bg_color.text_color.BackColor)
        gclass.setHash(field, "is_html_tab_caption_space_width", Me.is_html_tab_caption_space_width.Value)
        gclass.setHash(field, "is_html_tab_caption_space_height", Me.is_html_tab_caption_space_height.Value)

        '最后一个标签

        gclass.setHash(field, "is_html_tab_caption_last_bg_color", Me.is_html_tab_caption_last_bg_color.text_color.BackColor)
        gclass.setHash(field, "is_html_tab_caption_last_bg", Me.is_html_tab_caption_last_bg.img_path.Text.Trim)
        ' The last tab's caption text is stored trimmed; no handler in this class is wired to it,
        ' so its setting changes only when save_property runs.
        gclass.setHash(field, "is_html_tab_caption_last_content", Me.is_html_tab_caption_last_content.Text.Trim)
        ' The alignment combo is saved and restored through Text, while captions_position goes
        ' through SelectedItem, so the two combos match stored values in different ways.
        gclass.setHash(field, "is_html_tab_caption_last_align", Me.is_html_tab_caption_last_align.Text.Trim)

        '最后一个标签 内容
        If Me.is_html_tab_content_have.Checked = False Then
            ' Unlike is_html_tab, this checkbox has no CheckedChanged handler here, so its 是/否
            ' setting is written only by save_property.
            gclass.setHash(field, "is_html_tab_content_have", "否")
        Else
            gclass.setHash(field, "is_html_tab_content_have", "是")
        End If
        gclass.setHash(field, "is_html_tab_content_margin_left", Me.is_html_tab_content_margin_left.Value)
        gclass.setHash(field, "is_html_tab_content_margin_top", Me.is_html_tab_content_margin_top.Value)

        gclass.setHash(field, "is_html_tab_content_bg_color", Me.is_html_tab_content_bg_color.text_color.BackColor)
        gclass.setHash(field, "is_html_tab_content_bg", Me.is_html_tab_content_bg.img_path.Text.Trim)


    End Sub

    ''' <summary>
    ''' Handles the two combo boxes. captions_position is also listed under deal_like_number, so
    ''' each change to it calls copy_objct twice, once with the combobox kind and once with the
    ''' number kind.
    ''' </summary>
    Private Sub deal_like_combo(ByVal sender As Object, ByVal e As EventArgs) Handles _
                                                               is_html_tab_captions_position.SelectedIndexChanged, _
                                                               is_html_tab_caption_last_align.SelectedIndexChanged

        ' sender is typed as Object, so Name is resolved late-bound at run time; each editor's
        ' Name is the same string that save_property uses as its key, so one value names both the
        ' control and its setting.
        gclass.copy_objct(sender.Name, Me.Controls, "combobox")
    End Sub


    ''' <summary>
    ''' Despite its name, this covers number boxes, color pickers, five image pickers and both bold
    ''' checkboxes, and each of them goes to copy_objct with the number kind, whatever its control
    ''' type.
    ''' </summary>
    Private Sub deal_like_number(ByVal sender As Object, ByVal e As EventArgs) Handles _
                                                                                 is_html_tab_caption_not_selected_font_size.ValueChanged, _
                                                                                 is_html_tab_caption_pre_width.ValueChanged, _
                                                                                 is_html_tab_caption_pre_height.ValueChanged, _
                                                                                 is_html_tab_captions_position.SelectedIndexChanged, _
                                                                                 is_html_tab_captions_total_width.ValueChanged, _
                                                                                 is_html_tab_caption_height.ValueChanged, _
                                                                                 is_html_tab_caption_width.ValueChanged, _
                                                                                 is_html_tab_caption_bg.ValueChanged, _
                                                                                 is_html_tab_caption_bg_color.ValueChanged, _
                                                                                 is_html_tab_caption_padding_up.ValueChanged, _
                                                                                 is_html_tab_caption_selected_bg_color.ValueChanged, _
                                                                                 is_html_tab_caption_selected_bg_img.ValueChanged, _
                                                                                 is_html_tab_caption_selected_font_bold.CheckedChanged, _
                                                                                 is_html_tab_caption_selected_font_color.ValueChanged, _
                                                                                 is_html_tab_caption_selected_font_size.ValueChanged, _
                                                                                 is_html_tab_caption_not_selected_bg_color.ValueChanged, _
                                                                                 is_html_tab_caption_not_selected_bg_img.ValueChanged, _
                                                                                 is_html_tab_caption_not_selected_font_bold.CheckedChanged, _
                                                                                 is_html_tab_caption_not_selected_font_color.ValueChanged, _
                                                                                 is_html_tab_caption_space_bg_color.ValueChanged, _
                                                                                 is_html_tab_caption_space_bg.ValueChanged, _
                                                                                 is_html_tab_caption_last_bg_color.ValueChanged, _
                                                                                 is_html_tab_caption_last_bg.ValueChanged, _
                                                                                 is_html_tab_caption_space_height.ValueChanged, _
                                                                                 is_html_tab_caption_space_width.ValueChanged, _
                                                                                 is_html_tab_content_margin_left.ValueChanged, _
                                                                                 is_html_tab_content_margin_top.ValueChanged, _
                                                                                 is_html_tab_content_bg_color.ValueChanged


        ' The five image pickers in the list above also raise path_changed into deal_path, so one
        ' change to such a picker can reach copy_objct both as number and as textbox.
        gclass.copy_objct(sender.Name, Me.Controls, "number")
    End Sub



    ''' <summary>
    ''' Runs each time focus enters the panel or the checkbox, and reloads every editor from the
    ''' current settings. The setters below raise the change events, so a reload also calls
    ''' copy_objct once for each editor that has a copy handler.
    ''' </summary>
    Public Sub deal_show() Handles MyBase.Enter, is_html_tab.Enter

        '标签样式
        If gclass.getHash("is_html_tab") = "否" Then
            ' Setting Checked raises CheckedChanged, so deal_tab writes "是" or "否" straight
            ' back to the settings during a load.
            Me.is_html_tab.Checked = False
        Else
            Me.is_html_tab.Checked = True
        End If
        Me.is_html_tab_bg.img_path.Text = gclass.getHash("is_html_tab_bg")
        Me.is_html_tab_captions_total_width.Value = gclass.getHash("is_html_tab_captions_total_width")
        Me.is_html_tab_captions_position.SelectedItem = gclass.getHash("is_html_tab_captions_position").ToString

        Me.is_html_tab_caption_bg_color.text_color.BackColor = gclass.getHash("is_html_tab_caption_bg_color")
        Me.is_html_tab_caption_bg.img_path.Text = gclass.getHash("is_html_tab_caption_bg")

        ' Each assignment raises its change event at once, so copy_objct for an editor set early
        ' in this list runs while the editors further down still hold their previous values.
        Me.is_html_tab_caption_width.Value = gclass.getHash("is_html_tab_caption_width")
        Me.is_html_tab_caption_height.Value = gclass.getHash("is_html_tab_caption_height")
        Me.is_html_tab_caption_padding_up.Value = gclass.getHash("is_html_tab_caption_padding_up")
        Me.is_html_tab_caption_pre_width.Value = gclass.getHash("is_html_tab_caption_pre_width")
        Me.is_html_tab_caption_pre_height.Value = gclass.getHash("is_html_tab_caption_pre_height")

        Me.is_html_tab_caption_not_selected_bg_color.text_color.BackColor = gclass.getHash("is_html_tab_caption_not_selected_bg_color")
        Me.is_html_tab_caption_not_selected_bg_img.img_path.Text = gclass.getHash("is_html_tab_caption_not_selected_bg_img")
        Me.is_html_tab_caption_not_selected_font_size.Value = gclass.getHash("is_html_tab_caption_not_selected_font_size")
        Me.is_html_tab_caption_not_selected_font_color.text_color.BackColor = gclass.getHash("is_html_tab_caption_not_selected_font_color")
        ' The bold flags are stored as the Boolean from Checked, not as "是"/"否", so CBool is
        ' what reads them back.
        Me.is_html_tab_caption_not_selected_font_bold.Checked = CBool(gclass.getHash("is_html_tab_caption_not_selected_font_bold"))

        Me.is_html_tab_caption_selected_bg_color.text_color.BackColor = gclass.getHash("is_html_tab_caption_selected_bg_color")
        Me.is_html_tab_caption_selected_bg_img.img_path.Text = gclass.getHash("is_html_tab_caption_selected_bg_img")
        Me.is_html_tab_caption_selected_font_size.Value = gclass.getHash("is_html_tab_caption_selected_font_size")
        Me.is_html_tab_caption_selected_font_color.text_color.BackColor = gclass.getHash("is_html_tab_caption_selected_font_color")
        Me.is_html_tab_caption_selected_font_bold.Checked = CBool(gclass.getHash("is_html_tab_caption_selected_font_bold"))

        Me.is_html_tab_caption_space_bg.img_path.Text = gclass.getHash("is_html_tab_caption_space_bg")
        Me.is_html_tab_caption_space_bg_color.text_color.BackColor = gclass.getHash("is_html_tab_caption_space_bg_color")
        Me.is_html_tab_caption_space_width.Value = gclass.getHash("is_html_tab_caption_space_width")
        Me.is_html_tab_caption_space_height.Value = gclass.getHash("is_html_tab_caption_space_height")

        '最后一个标签


        Me.is_html_tab_caption_last_bg_color.text_color.BackColor = gclass.getHash("is_html_tab_caption_last_bg_color")
        Me.is_html_tab_caption_last_bg.img_path.Text = gclass.getHash("is_html_tab_caption_last_bg")
        Me.is_html_tab_caption_last_content.Text = gclass.getHash("is_html_tab_caption_last_content")
        Me.is_html_tab_caption_last_align.Text = gclass.getHash("is_html_tab_caption_last_align")

        '最后一个标签 内容
        If gclass.getHash("is_html_tab_content_have") = "否" Then
            ' Any stored value other than "否" loads as checked, and that includes a missing
            ' key.
            Me.is_html_tab_content_have.Checked = False
        Else
            Me.is_html_tab_content_have.Checked = True
        End If
        Me.is_html_tab_content_margin_left.Value = gclass.getHash("is_html_tab_content_margin_left")
        Me.is_html_tab_content_margin_top.Value = gclass.getHash("is_html_tab_content_margin_top")

        Me.is_html_tab_content_bg_color.text_color.BackColor = gclass.getHash("is_html_tab_content_bg_color")
        ' Every key read here is written by save_property in the same grouping; a setting added to
        ' one method must be added to the other, or it will be saved but never shown, or shown but
        ' never saved.
        Me.is_html_tab_content_bg.img_path.Text = gclass.getHash("is_html_tab_content_bg")

    End Sub

    '标签样式
    Private Sub deal_tab(ByVal sender As Object, ByVal e As EventArgs) Handles is_html_tab.CheckedChanged

        ' This is the only handler here that writes a setting itself. It uses the two-argument
        ' setHash, the same form deal_show reads with, not the field-keyed form in save_property,
        ' so a toggle changes the current settings at once.
        If Not Me.is_html_tab.Checked Then
            gclass.setHash("is_html_tab", "否")
        Else
            gclass.setHash("is_html_tab", "是")
        End If
    End Sub

    ''' <summary>
    ''' Handles path_changed for all seven image pickers. is_html_tab_bg and is_html_tab_content_bg
    ''' reach copy_objct only through here, because their ValueChanged is not wired to
    ''' deal_like_number.
    ''' </summary>
    Private Sub deal_path(ByVal sender As Object, ByVal e As EventArgs) Handles _
                                                              is_html_tab_bg.path_changed, _
                                                                 is_html_tab_caption_bg.path_changed, _
                                                                 is_html_tab_caption_last_bg.path_changed, _
                                                                 is_html_tab_caption_not_selected_bg_img.path_changed, _
                                                                 is_html_tab_caption_selected_bg_img.path_changed, _
                                                                 is_html_tab_caption_space_bg.path_changed, _
                                                                 is_html_tab_content_bg.path_changed
        ' Paths go to copy_objct with the textbox kind. Only the kind string differs from the
        ' calls in deal_like_combo and deal_like_number.
        gclass.copy_objct(sender.Name, Me.Controls, "textbox")

    End Sub

    '首次显示时以各编辑器的值作为当前设置
    Private Sub uc_property_tab_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load is raised before the control is first shown, so this save runs before the first
        ' Enter can trigger deal_show.
        save_property("")
    End Sub
End Class
