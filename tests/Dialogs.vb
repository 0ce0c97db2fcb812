Imports System.Reflection

''' <summary>Answers the modal windows that an action opens, as a user would.</summary>
Friend Module Dialogs
    ''' <summary>
    ''' Runs action; when a modal window of the type named opens, runs inspect on it (if given) and
    ''' closes it with answer. Returns the window, or Nothing when none opened.
    ''' </summary>
    Friend Function AnswerModal(ByVal action As Action, ByVal typeName As String, Optional ByVal answer As DialogResult = DialogResult.OK, Optional ByVal inspect As Action(Of Form) = Nothing) As Form
        Dim found As Form = Nothing
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               If found IsNot Nothing Then
                                   'Still open: the answer came before its modal loop began (a file dialog filling its list)
                                   If Not found.IsDisposed AndAlso found.Visible Then found.DialogResult = answer
                                   Exit Sub
                               End If
                               For Each f As Form In Application.OpenForms
                                   If f.GetType().Name = typeName AndAlso f.Visible Then
                                       t.Stop()
                                       found = f
                                       Dim before = f.DialogResult
                                       If inspect IsNot Nothing Then inspect(f)
                                       If Not f.IsDisposed AndAlso f.Visible AndAlso f.DialogResult = before Then f.DialogResult = answer
                                       t.Start()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        action()
        t.Stop()
        Return found
    End Function

    ''' <summary>The text of the message box that action shows, answered with answer.</summary>
    Friend Function AnswerMessage(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK) As String
        Return AnswerMessages(action, answer).FirstOrDefault
    End Function

    ''' <summary>The texts of the message boxes that action shows one after another, each answered with answer.</summary>
    Friend Function AnswerMessages(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK) As String()
        Dim texts As New List(Of String), boxes As New List(Of Form)
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                                       texts.Add(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                                       boxes.Add(f)
                                       f.DialogResult = answer
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        action()
        t.Stop()
        'Mono leaves a message box undisposed and owned by its window; its finalizer would lay out that window's disposed fonts
        boxes.ForEach(Sub(f) f.Dispose())
        Return texts.ToArray
    End Function

    ''' <summary>Raises a control's protected On... event method, as focus changes would.</summary>
    Friend Sub Raise(ByVal c As Control, ByVal method As String)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks the button of a window whose text (without its &amp;) is text.</summary>
    Friend Sub ClickButton(ByVal c As Control, ByVal text As String)
        For Each child As Control In c.Controls
            If TypeOf child Is Button AndAlso child.Text.Replace("&", "") = text Then
                CType(child, Button).PerformClick()
                Exit Sub
            End If
            ClickButton(child, text)
        Next
    End Sub

    ''' <summary>A drag with a mouse button on a control from (x1, y1) to (x2, y2).</summary>
    Friend Sub Drag(ByVal c As Control, ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer, Optional ByVal button As MouseButtons = MouseButtons.Left)
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {New MouseEventArgs(button, 1, x1, y1, 0)})
        GetType(Control).GetMethod("OnMouseUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {New MouseEventArgs(button, 1, x2, y2, 0)})
    End Sub

    ''' <summary>Types text into the editable combo boxes of a window (a file dialog's name box).</summary>
    Friend Sub TypeFileName(ByVal c As Control, ByVal text As String)
        For Each child As Control In c.Controls
            If TypeOf child Is ComboBox AndAlso CType(child, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then child.Text = text
            TypeFileName(child, text)
        Next
    End Sub

    ''' <summary>Runs action, answering the input boxes it asks with answers in order.</summary>
    Friend Sub WithInputs(ByVal answers() As String, ByVal action As Action)
        Dim queue As New Queue(Of String)(answers)
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.GetType() Is GetType(Form) AndAlso f.Visible AndAlso queue.Count > 0 Then
                                       f.Controls.OfType(Of TextBox).First.Text = queue.Dequeue()
                                       ClickButton(f, "OK")
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        action()
        t.Stop()
    End Sub
End Module
