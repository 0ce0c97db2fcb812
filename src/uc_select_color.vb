''' <summary>
''' A user control for picking a colour, either from a colour dialog or by typing #rrggbb or
''' rgb(r,g,b) into a text box. Both paths raise ColorChange, which the control handles itself: it
''' stores selected_color, paints the box, then raises ValueChanged and esc_change for the host.
''' Setting NewColor or Value writes the text and BackColor directly and raises no event. Setting
''' color runs the same parsing as typed text.
''' </summary>
Public Class uc_select_color
    Public Event ColorChange(ByVal changedColor As String, ByVal changeType As Integer)
    Public Event ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event esc_change(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Property selected_color As System.Drawing.Color

    ''' <summary>The colour as typed or chosen (#rrggbb or rgb(r,g,b)); setting it applies it.</summary>
    Public Property color As String
        Get
            Return Me.txt_color.Text
        End Get
        Set(ByVal Value As String)
            Me.txt_color.Text = Value
            ' Calling the Leave handler directly makes a set from code parse, repaint and raise
            ' events as if the user had typed and left the box.
            txt_color_Leave(Me.txt_color, System.EventArgs.Empty)
        End Set
    End Property

    ''' <summary>The box that shows the chosen colour as its BackColor.</summary>
    Public ReadOnly Property text_color As Control
        Get
            Return Me.txt_color
        End Get
    End Property

    Public Property NewColor As System.Drawing.Color
        Get
            Return Me.selected_color
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.selected_color = Value
            ' Rebuilding the colour with FromArgb drops its name, so ToHtml gives hex text such as
            ' #FF0000 rather than Red.
            Me.txt_color.Text = ColorTranslator.ToHtml(System.Drawing.Color.FromArgb(Value.ToArgb))
            Me.txt_color.BackColor = Value
        End Set
    End Property

    Public Property Value As System.Drawing.Color
        Get
            Return Me.NewColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.NewColor = Value
        End Set
    End Property

    Public Property ButtonText As String
        Get
            Return Me.Button26.Text
        End Get
        Set(ByVal Value As String)
            Me.Button26.Text = Value
        End Set
    End Property

    Private Sub uc_select_color_ColorChange(ByVal changedColor As String, ByVal changeType As Integer) Handles Me.ColorChange
        ' A changeType of 0 means changedColor is an ARGB integer written as text, and any other
        ' value means HTML colour text. For example, pure red from the dialog arrives as "-65536"
        ' with type 0.
        If changeType = 0 Then
            Me.selected_color = System.Drawing.Color.FromArgb(CInt(changedColor))
        Else
            Me.selected_color = System.Drawing.ColorTranslator.FromHtml(changedColor)
        End If
        Me.txt_color.BackColor = Me.selected_color
        RaiseEvent ValueChanged(Me, System.EventArgs.Empty)
        RaiseEvent esc_change(Me, System.EventArgs.Empty)
    End Sub
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        If Me.ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Unlike the Leave path, this path changes only the text, not this control's or the
            ' buttons' BackColor.
            Me.txt_color.Text = ColorTranslator.ToHtml(System.Drawing.Color.FromArgb(Me.ColorDialog1.Color.ToArgb))
            RaiseEvent ColorChange(Me.ColorDialog1.Color.ToArgb.ToString, 0)
        End If
    End Sub

    Private Sub Button27_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button27.MouseDown
        CheckTalents.ShowDropDown(Me.Button27, Me)
    End Sub

    ''' <summary>
    ''' Colour applies only when focus leaves the box; text starting with neither "#" nor "r", or
    ''' not a whole colour, raises nothing.
    ''' </summary>
    Private Sub txt_color_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_color.Leave
        Try
            ' If FromHtml throws on bad hex, the throw comes before ColorChange, so no event is
            ' raised.
            If Me.txt_color.Text.StartsWith("#") Then
                Me.BackColor = System.Drawing.ColorTranslator.FromHtml(Me.txt_color.Text)
                Me.Button26.BackColor = System.Drawing.ColorTranslator.FromHtml(Me.txt_color.Text)
                Me.Button27.BackColor = System.Drawing.ColorTranslator.FromHtml(Me.txt_color.Text)
                RaiseEvent ColorChange(Me.txt_color.Text, 1)
            End If
            If Me.txt_color.Text.StartsWith("r") Then
                ' For "rgb(10,20,30)", start is 4, the substring is "10,20,30", and it splits into
                ' three parts. Text such as "red" has no brackets, so Substring gets a negative
                ' length and throws, which the Catch absorbs.
                Dim start As Integer = Me.txt_color.Text.IndexOf("(") + 1
                Dim rgb As String() = Me.txt_color.Text.Substring(start, Me.txt_color.Text.IndexOf(")") - start).Split(",")
                ' The string parts convert implicitly to Integer. A non-numeric part, fewer than
                ' three parts, or a value outside 0–255 throws.
                Me.BackColor = System.Drawing.Color.FromArgb(rgb(0), rgb(1), rgb(2))
                Me.Button26.BackColor = System.Drawing.Color.FromArgb(rgb(0), rgb(1), rgb(2))
                Me.Button27.BackColor = System.Drawing.Color.FromArgb(rgb(0), rgb(1), rgb(2))
                ' The colour is sent as an ARGB integer string with type 0, so the handler
                ' rebuilds it with full alpha.
                RaiseEvent ColorChange(System.Drawing.Color.FromArgb(rgb(0), rgb(1), rgb(2)).ToArgb.ToString, 0)
            End If
        Catch ex As Exception
            ' Text that is not a colour leaves the colour as it was.
        End Try
    End Sub

    Private Sub txt_color_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_color.KeyDown

    End Sub
End Class
