Imports 关联自动切片生成DivCss软件数据库版

Public Class PropertyPanelTests
    Private Shared Function Panel(ByVal frm As mainfrm, ByVal page As TabPage) As welvidor.uc_property
        ' Panel selects the page and pumps messages with DoEvents, so any handling tied to the
        ' page change runs before the test touches the page's controls.
        frm.Uc_property1._tabControl2.SelectedTab = page
        Application.DoEvents()
        Return frm.Uc_property1
    End Function

    <Fact>
    Public Sub ColourPickerAppliesHexAndRgbInput()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            Dim picker = frm.Uc_property1._backgroundColorPicker
            Dim changes As New List(Of String), values As Integer
            ' ColorChange passes a colour and a kind, and storing them as "colour/kind" lets one
            ' assertion check both values and their order.
            AddHandler picker.ColorChange, Sub(c, t) changes.Add(c & "/" & t)
            AddHandler picker.ValueChanged, Sub(s, e) values += 1
            picker.txt_color.Text = "#FF0000"
            ' The text is applied when the box loses focus, and Raise invokes OnLeave directly
            ' instead of moving real focus.
            Raise(picker.txt_color, "OnLeave")
            Assert.Equal(Color.Red.ToArgb, picker.text_color.BackColor.ToArgb)
            picker.txt_color.Text = "rgb(0,128,0)"
            Raise(picker.txt_color, "OnLeave")
            ' Hex input is reported unchanged with kind 1. rgb(0,128,0) is reported as the decimal
            ' text of Color.FromArgb(0,128,0).ToArgb with kind 0.
            Assert.Equal(New String() {"#FF0000/1", Color.FromArgb(0, 128, 0).ToArgb & "/0"}, changes)
            Assert.Equal(Color.FromArgb(0, 128, 0).ToArgb, picker.selected_color.ToArgb)
            'Text that is not a whole colour leaves the colour as it was
            For Each text As String In New String() {"#zz", "red", "rgb(1,2)", "rgb(300,0,0)"}
                picker.txt_color.Text = text
                Raise(picker.txt_color, "OnLeave")
            Next
            Assert.Equal(Color.FromArgb(0, 128, 0).ToArgb, picker.selected_color.ToArgb)
            ' ValueChanged fires exactly twice, once for each accepted colour and never for the
            ' four rejected inputs.
            Assert.Equal(2, values)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ImagePickerReportsAChangedPath()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            Dim picker = frm.Uc_property1._menuBgSelector
            Dim raised As New List(Of String)
            AddHandler picker.path_changed, Sub(s, e) raised.Add("path")
            AddHandler picker.ValueChanged, Sub(s, e) raised.Add("value")
            picker.img_path.Text = "images/bg.png"
            ' Setting only the path text must raise path_changed and then ValueChanged, in that
            ' order.
            Assert.Equal(New String() {"path", "value"}, raised)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TabSettingsStoreChangesAndReloadThem()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            Dim tab = Panel(frm, frm.Uc_property1._slidingDoorTab)._propertyTab1
            ' Controls.Find with searchAllChildren True matches by Name at any depth, and Single
            ' fails if no control or more than one control has that name.
            Dim present = CType(tab.Controls.Find("is_html_tab", True).Single, CheckBox)
            Dim margin = CType(tab.Controls.Find("is_html_tab_content_margin_left", True).Single, NumericUpDown)
            Assert.Equal(320D, tab.is_html_tab_captions_total_width.Value)
            ' OnEnter is raised before the edits so the tab first loads from the hash. The edits
            ' after it are expected to reach gclass at once.
            Raise(tab, "OnEnter")
            tab.is_html_tab_caption_width.Value = 60
            margin.Value = 12
            ' The expected values are Decimals because NumericUpDown.Value is Decimal, and
            ' Assert.Equal on Objects also compares their types.
            Assert.Equal(New Object() {60D, 12D}, New Object() {welvidor.gclass.getHash("is_html_tab_caption_width"), welvidor.gclass.getHash("is_html_tab_content_margin_left")})
            present.Checked = False
            ' The check box is stored as a text value, not as a Boolean.
            Assert.Equal("否", welvidor.gclass.getHash("is_html_tab"))
            ' Writing the hash directly and then raising OnEnter again proves the tab reloads its
            ' controls on every enter. The value -5 also shows the margin box accepts negatives.
            welvidor.gclass.setHash("is_html_tab_caption_width", 77D)
            welvidor.gclass.setHash("is_html_tab_content_margin_left", -5D)
            welvidor.gclass.setHash("is_html_tab", "是")
            Raise(tab, "OnEnter")
            Assert.Equal(77D, tab.is_html_tab_caption_width.Value)
            Assert.Equal(-5D, margin.Value)
            Assert.True(present.Checked)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SlideshowSettingsAreWrittenToBcastr4Xml()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            Dim player = Panel(frm, frm.Uc_property1._flashSwitchTab)._bannerPlayer1
            Dim file = IO.Path.Combine(Application.StartupPath, "div+css工具3", "divcsstool", "save", "bcastr4.xml")
            ' Deleting the file first guarantees that the XML read below was written during this
            ' test.
            If IO.File.Exists(file) Then IO.File.Delete(file)
            player.is_swf_files.Text = "a.jpg|b.jpg"
            ' The file list is applied on lost focus, while the colour and content-type controls
            ' are expected to write on change alone.
            Raise(player.is_swf_files, "OnLostFocus")
            player.is_swf_switch_color.color = "#00FF00"
            player.is_swf_switch_content_type.SelectedIndex = 1
            Dim doc As New Xml.XmlDocument
            doc.Load(file)
            Assert.Equal("bcastr4", doc.DocumentElement.Name)
            Assert.Equal("a.jpg|b.jpg", doc.DocumentElement("is_swf_files").InnerText)
            Assert.Equal("#00FF00", doc.DocumentElement("is_swf_switch_color").InnerText)
            Assert.Equal(player.is_swf_switch_content_type.Text, doc.DocumentElement("is_swf_switch_content_type").InnerText)
            ' The root has six children, so the file also holds settings that these steps did not
            ' touch.
            Assert.Equal(6, doc.DocumentElement.ChildNodes.Count)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub JavascriptActionListAddsMovesAndRemovesLines()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            Dim js = Panel(frm, frm.Uc_property1._effectsTab)._javascriptAction1
            js.Button28.PerformClick()
            js.Button28.PerformClick()
            js.Button30.PerformClick()
            ' The expected list after these three clicks is two lines in this order.
            Assert.Equal(New Object() {"点击事件", "添加行"}, js.action_click.Items.Cast(Of Object).ToArray)
            js.action_click.SelectedIndex = 1
            ' With the second line selected, Button29 moves it to the top.
            js.Button29.PerformClick()
            Assert.Equal(New Object() {"添加行", "点击事件"}, js.action_click.Items.Cast(Of Object).ToArray)
            ' Button42 removes a single line, which leaves only the click line.
            js.Button42.PerformClick()
            Assert.Equal(New Object() {"点击事件"}, js.action_click.Items.Cast(Of Object).ToArray)
            ' Button5 then empties the list.
            js.Button5.PerformClick()
            Assert.Empty(js.action_click.Items)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ServerActionListCopiesRemovesAndAsksForASelection()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            Dim server = Panel(frm, frm.Uc_property1._serverEventTab)._formServerSubmitAction
            ' Items are added straight to the list so the test needs no input dialogs.
            server.action_click.Items.AddRange(New Object() {"点击：a.aspx", "点击：b.aspx"})
            ' With nothing selected Button42 only shows a message, and the count check confirms no
            ' line was removed.
            Assert.Equal("请选择一个动作！", AnswerMessage(Sub() server.Button42.PerformClick()))
            Assert.Equal(2, server.action_click.Items.Count)
            server.action_click.SelectedIndex = 0
            ' Button1 appends a copy of the selected line to the end: {a, b} becomes {a, b, a}.
            server.Button1.PerformClick()
            Assert.Equal(New Object() {"点击：a.aspx", "点击：b.aspx", "点击：a.aspx"}, server.action_click.Items.Cast(Of Object).ToArray)
            server.action_click.SelectedIndex = 1
            ' Button30 moves the selected line up one place, {a, b, a} becomes {b, a, a}, and the
            ' selection follows it to index 0.
            server.Button30.PerformClick()
            Assert.Equal(New Object() {"点击：b.aspx", "点击：a.aspx", "点击：a.aspx"}, server.action_click.Items.Cast(Of Object).ToArray)
            Assert.Equal(0, server.action_click.SelectedIndex)
            server.action_click.SelectedIndex = 1
            ' Button29 removes the selected line at index 1, so {b, a, a} becomes {b, a}.
            server.Button29.PerformClick()
            Assert.Equal(New Object() {"点击：b.aspx", "点击：a.aspx"}, server.action_click.Items.Cast(Of Object).ToArray)
            ' Button28 empties the list.
            server.Button28.PerformClick()
            Assert.Empty(server.action_click.Items)
        Finally
            frm.Dispose()
        End Try
    End Sub
End Class
