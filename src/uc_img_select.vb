''' <summary>
''' Image picker: a path box and a button that chooses an image file. A changed path raises
''' path_changed and ValueChanged.
''' </summary>
Public Class uc_img_select
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Both events fire together on every change to the path box's text, whether it was typed or
    ''' chosen in the dialog.
    ''' </summary>
    Public Event path_changed(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Friend WithEvents img_path As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    '设计器设置的属性
    Public Property FilenameValue As String
    ''' <summary>
    ''' Stored values with no logic behind them: this class neither reads nor sets them.
    ''' </summary>
    Public Property RelObjNamevalue As String
    Public Property selected_value As Object
    Public Property a_width As Integer
    Public Property call_form As Object
    Public Property disable_img As Image
    Public Property down_img As Image
    Public Property up_img As Image
    Public Property small_img As Image
    Public Property elm_id As String
    Public Property html_elm As Object
    Public Property ie_1 As Object
    Public Property ie_event_handling_bind_1 As Object
    Public Property ie_event_handling_bind_2 As Object
    Public Property ie_event_handling_bind_3 As Object
    Public Property ie_event_handling_eventHandler_1 As Object
    Public Property ie_event_handling_eventHandler_3 As Object
    Public Property use_1_img As Boolean
    Public Property ie_event_handling_bind_close_time As Object
    Public Property ie_event_handling_bind_open_time As Object
    Public Property ie_event_handling_bind_type As Object
    Public Property ie_form As Object
    Public Property ie_id As Object
    Public Property is_buf_show_disp_guid As Boolean
    Public Property select_img_expand_top_html_xy As Object
    Public Property uc_img_select_img_only_expand_key As Integer
    Public Property w_h_expand_size As Point

    Public Sub New()
        Me.img_path = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.img_path.Dock = DockStyle.Fill
        Me.img_path.Name = "img_path"
        Me.Button1.Dock = DockStyle.Right
        Me.Button1.Name = "Button1"
        Me.Button1.Width = 90
        ' The &S makes Alt+S press the button.
        Me.Button1.Text = "选择图片(&S)"
        ' The first filter entry, image types, is selected when the dialog opens; the second lets
        ' any file be picked.
        Me.OpenFileDialog1.Filter = "图片|*.jpg;*.jpeg;*.gif;*.png;*.bmp|所有文件|*.*"
        ' The box is added before the button because docking lays out the later-added button
        ' first, so it takes the right edge and the Fill box gets what remains.
        Me.Controls.Add(Me.img_path)
        Me.Controls.Add(Me.Button1)
        ' Height 24 fits one line of the text box; the width of 317 splits into the 90-pixel
        ' button and 227 pixels of box.
        Me.Size = New System.Drawing.Size(317, 24)
    End Sub

    ''' <summary>
    ''' Exposes the button caption so that a holder can replace the default.
    ''' </summary>
    Public Property ButtonText As String
        Get
            Return Me.Button1.Text
        End Get
        Set(ByVal value As String)
            Me.Button1.Text = value
        End Set
    End Property

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Cancelling leaves the path as it was and raises nothing; a picked file replaces the
        ' text, which raises both events through img_path_TextChanged.
        If Me.OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Me.img_path.Text = Me.OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub img_path_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles img_path.TextChanged
        ' The sender is the picker itself, not the inner text box.
        RaiseEvent path_changed(Me, e)
        RaiseEvent ValueChanged(Me, e)
    End Sub
End Class
