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

    ''' <summary>
    ''' Each event reaches only the handlers the host has subscribed. RaiseEvent with no
    ''' subscribers does nothing, so the control also runs with no host listening. The delegate
    ''' types fix each event's argument list.
    ''' </summary>
    Public Event _update_panel_property As _update_panel_propertyEventHandler
    Public Event _update_cut_size As _update_cut_sizeEventHandler
    Public Event _update_cut_move As _update_cut_moveEventHandler
    Public Event _import_pic As _import_picEventHandler
    Public Event _add_cut As _add_cutEventHandler
    Public Event _select_cut As _select_cutEventHandler
    Public Event _del_cut As _del_cutEventHandler

#Region "功能开关"
    ''' <summary>
    ''' These initializers run when the control is constructed. Values the host sets afterwards,
    ''' in its designer or code, override these defaults.
    ''' </summary>
    Public Property show_help_line As Boolean = True
    Public Property is_dlg As Boolean = True

    Public Property is_in_selected As Boolean = True

    ''' <summary>
    ''' These have no initializer, so both start at 0 until set. Code that scales or divides by
    ''' view_percent must not assume it is nonzero.
    ''' </summary>
    Public Property view_percent As Integer
    Public Property transparency As Integer

    ''' <summary>
    ''' This also defaults to True, so it stays on unless the host turns it off.
    ''' </summary>
    Public Property AutoAlign As Boolean = True

    Public Property BackColor_edit As Color
    Public Property border_color As Color
    Public Property is_show_layout As Boolean
    Public Property currentSel_cutbox As Object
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
    Private Sub HandleMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub
    Private Sub HandleMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub
    Private Sub HandleMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub
    ''' <summary>
    ''' p1 and p2 are structures passed ByVal, so changes to them inside this method never reach
    ''' the caller.
    ''' </summary>
    Public Sub mouse_move_cute(ByVal sender As System.Object, ByVal e As System.EventArgs, ByVal flag As Boolean, ByVal p1 As System.Drawing.Point, ByVal p2 As System.Drawing.Point)

    End Sub
End Class
