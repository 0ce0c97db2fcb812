Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D

Public Delegate Sub _update_panel_propertyEventHandler()
Public Delegate Sub _update_cut_sizeEventHandler()
Public Delegate Sub _update_cut_moveEventHandler()
Public Delegate Sub _import_picEventHandler()
Public Delegate Sub _add_cutEventHandler()
Public Delegate Sub _select_cutEventHandler()
Public Delegate Sub _del_cutEventHandler()

Partial Public Class CutControl
    Inherits System.Windows.Forms.UserControl

    Public Event _update_panel_property As _update_panel_propertyEventHandler
    Public Event _update_cut_size As _update_cut_sizeEventHandler
    Public Event _update_cut_move As _update_cut_moveEventHandler
    Public Event _import_pic As _import_picEventHandler
    Public Event _add_cut As _add_cutEventHandler
    Public Event _select_cut As _select_cutEventHandler
    Public Event _del_cut As _del_cutEventHandler

#Region "功能开关"
    Public Property show_help_line As Boolean = True
    Public Property is_dlg As Boolean = True

    Public Property is_in_selected As Boolean = True

    Public Property view_percent As Integer
    Public Property transparency As Integer

    Public Property AutoAlign As Boolean = True

    Public Property BackColor_edit As Color
    Public Property border_color As Color
    Public Property is_show_layout As Boolean
    Public Property currentSel_cutbox As cutbox
    Public Property currentSel_comp As Object
    Public Property currentSel_cutbox_after_adjust As Object
    Public Property currentSel_cutbox_before_adjust As Object
    Public Property currentSel_cutbox_before_delta As Object
#End Region

    Public Sub check_picturebox(ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Public Sub check_border(ByVal x As Integer, ByVal y As Integer)
    End Sub
    Private Sub HandleKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub
    Private Sub HandleKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub
    Private Sub HandleKeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub
    Private Sub HandleScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
    End Sub
    Private Sub HandlePreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub
    Private Sub HandlePreviewKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub
    Private Sub HandlePreviewKeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub
    Private Sub HandlePreviewScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
    End Sub
    Private Sub HandleResize(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    '方向键不移焦点，留给画布的 KeyDown 移动切片
    Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
        ' Left, Up, Right and Down are consecutive key codes, so this range covers exactly the
        ' four arrows; an arrow pressed with a modifier has modifier bits set, falls outside the
        ' range and is left to the base class.
        Return (keyData >= Keys.Left And keyData <= Keys.Down) OrElse MyBase.IsInputKey(keyData)
    End Function
    ''' <summary>
    ''' A press either starts a new selection rectangle or picks a slice for moving; the press point
    ''' is kept in image coordinates so that MouseUp can work out the drag from it.
    ''' </summary>
    Private Sub HandleMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        Me.Select()
        StartPoint = image_point(e)
        Dim id As String = select_cut(Me, StartPoint, is_dlg)
        ' An empty id means no slice was hit, so the selection is dropped and only a left-button
        ' drag goes on to draw a new slice.
        If id = "" Then
            _isSelecting = e.Button = MouseButtons.Left
            _selected_rows.Clear()
        Else
            ' The first row whose id matches is taken, so select_cut must return the id of a row
            ' in power.dt.
            Dim row As DataRow = power.dt.Select("id = " & id)(0)
            ' The comparison needs Shift alone, so Shift+Ctrl still clears the selection, while
            ' clicking a slice that is already selected keeps the whole group so it can be dragged
            ' together.
            If Control.ModifierKeys <> Keys.Shift And Not _selected_rows.Contains(row) Then _selected_rows.Clear()
            If Not _selected_rows.Contains(row) Then _selected_rows.Add(row)
            _selectedRow = row
            ' currentSel_cutbox is rebuilt from the row on every pick, and export_slice reads its
            ' is_Export from here.
            currentSel_cutbox = New cutbox(row)
            _isMoving = e.Button = MouseButtons.Left
            RaiseEvent _select_cut()
        End If
        PictureBox1.Invalidate()

    End Sub
    Private Sub HandleMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        EndPoint = image_point(e)
        If _isSelecting Then
            '拖出的矩形成为新切片
            _isSelecting = False
            ' Taking min and max gives the same rectangle whatever the drag direction: from
            ' (50,40) to (10,100) it becomes X=10, Y=40, W=40, H=60.
            Dim r As Rectangle = Rectangle.FromLTRB(Math.Min(StartPoint.X, EndPoint.X), Math.Min(StartPoint.Y, EndPoint.Y), Math.Max(StartPoint.X, EndPoint.X), Math.Max(StartPoint.Y, EndPoint.Y))
            ' Drags of 2 pixels or less in either direction are treated as clicks and make no
            ' slice; because MouseDown cleared the selection, the new slice ends up as the only
            ' one selected.
            If r.Width > 2 And r.Height > 2 Then
                _selectedRow = power.dt.Select("id = " & power.add(Me, r.X, r.Y, r.Width, r.Height, "", "", ""))(0)
                _selected_rows.Add(_selectedRow)
                currentSel_cutbox = New cutbox(_selectedRow)
                RaiseEvent _add_cut()
                RaiseEvent _select_cut()
            End If
        ElseIf _isMoving Then
            _isMoving = False
            ' The whole press-to-release offset is applied once here, on release.
            mouse_move_cute(sender, e, True, StartPoint, EndPoint)
        End If
        PictureBox1.Invalidate()
    End Sub
    Private Sub HandleMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub
    Public Sub mouse_move_cute(ByVal sender As System.Object, ByVal e As System.EventArgs, ByVal flag As Boolean, ByVal p1 As System.Drawing.Point, ByVal p2 As System.Drawing.Point)
        '选中的切片从 p1 移到 p2，锁定的不动
        If flag And p1 <> p2 Then move_selected(p2.X - p1.X, p2.Y - p1.Y)
    End Sub

#Region "切片"
    ''' <summary>
    ''' Holds the selected rows in the order they were picked; moving, locking, deleting and the
    ''' name and id lists all work on this list, while _selectedRow is only the last slice clicked
    ''' or created.
    ''' </summary>
    Private ReadOnly _selected_rows As New List(Of DataRow)

    Private Function image_point(ByVal e As MouseEventArgs) As Point
        ' Screen pixels are turned into image pixels, so at 50% the point (30,21) becomes (60,42);
        ' view_percent must not be zero here.
        Return New Point(e.X * 100 \ view_percent, e.Y * 100 \ view_percent)
    End Function

    Private Sub move_selected(ByVal dx As Integer, ByVal dy As Integer)
        For Each row As DataRow In _selected_rows
            ' Locked rows are skipped, yet _update_cut_move is still raised even when every
            ' selected row is locked.
            If Not row("lock") Then
                row("x") += dx
                row("y") += dy
            End If
        Next
        RaiseEvent _update_cut_move()
        PictureBox1.Invalidate()
    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBox1.Paint
        For Each row As DataRow In power.dt.Rows
            ' Image coordinates are scaled back to the screen with integer division, so at 50% an
            ' x of 61 is drawn at 30.
            Dim r As New Rectangle(row("x") * view_percent \ 100, row("y") * view_percent \ 100, row("w") * view_percent \ 100, row("h") * view_percent \ 100)
            ' Red for selected takes precedence over gray for locked, so a locked slice that is
            ' selected is still drawn in red.
            e.Graphics.DrawRectangle(If(_selected_rows.Contains(row), Pens.Red, If(row("lock"), Pens.Gray, Pens.Blue)), r)
            e.Graphics.DrawString(row("name"), Me.Font, Brushes.Blue, r.Location)
        Next
    End Sub

    Public Sub moveleft()
        ' Each arrow step moves the selection by one image pixel, which at 50% is less than one
        ' screen pixel.
        move_selected(-1, 0)
    End Sub

    Public Sub moveright()
        move_selected(1, 0)
    End Sub

    Public Sub moveup()
        move_selected(0, -1)
    End Sub

    Public Sub movedown()
        move_selected(0, 1)
    End Sub

    Public Sub lock_slice()
        For Each row As DataRow In _selected_rows
            ' Only sets the flag and raises no event; a locked slice can still be selected and
            ' deleted.
            row("lock") = True
        Next
        PictureBox1.Invalidate()
    End Sub

    Public Sub Delete_slice()
        If _selected_rows.Count = 0 Then Exit Sub
        For Each row As DataRow In _selected_rows
            ' Rows are removed from the shared table, and the selection is cleared afterwards so
            ' that no removed row stays referenced.
            power.dt.Rows.Remove(row)
        Next
        _selected_rows.Clear()
        _selectedRow = Nothing
        currentSel_cutbox = Nothing
        RaiseEvent _del_cut()
        PictureBox1.Invalidate()
    End Sub

    '选中切片的图片导出到效果图所在文件夹，is_Export 为 1 时用图片编辑软件打开
    Public Sub export_slice()
        If _selectedRow Is Nothing Then Exit Sub
        ' The file takes the slice's name and goes in the folder of the effect picture; it relies
        ' on currentSel_cutbox having been set together with _selectedRow.
        Dim file As String = out_pic(_selectedRow, pic_image, IO.Path.GetDirectoryName(power.pic_file), _selectedRow("name") & ".png")
        If currentSel_cutbox.is_Export = 1 Then picEdit(file)
    End Sub

    '在 100% 与 50% 之间缩放效果图和切片
    Public Sub zoom_picture_and_design()
        ' Any value other than 100, including the starting 0, switches to 100.
        view_percent = If(view_percent = 100, 50, 100)
        If pic_image IsNot Nothing Then
            ' StretchImage makes the image follow the box size, so an 800x600 picture at 50% shows
            ' as 400x300.
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
            PictureBox1.Size = New Size(pic_image.Width * view_percent \ 100, pic_image.Height * view_percent \ 100)
        End If
        PictureBox1.Invalidate()
    End Sub

    '识别选中切片中的文字，作为切片的文本
    Public Sub slice_OCR()
        If _selectedRow Is Nothing Then Exit Sub
        ' The same temporary file name is reused on every run, and disposing the bitmap releases
        ' that file before the next OCR.
        Using part As New Bitmap(CStr(out_pic(_selectedRow, pic_image, IO.Path.GetTempPath(), "welvidor_ocr.png")))
            _selectedRow("text") = New pic_Distinguish().word_ocr(part)
        End Using
    End Sub

    Public Function _selected_allcut() As String
        ' Lists the selection in pick order as name(id), for example "a(3),b(7)".
        Return String.Join(",", _selected_rows.Select(Function(r) r("name") & "(" & r("id") & ")"))
    End Function

    Public ReadOnly Property _selected_names As String
        Get
            Return String.Join(",", _selected_rows.Select(Function(r) r("name").ToString))
        End Get
    End Property

    Public ReadOnly Property _selected_ids As String
        Get
            Return String.Join(",", _selected_rows.Select(Function(r) r("id").ToString))
        End Get
    End Property
#End Region
End Class
