''' <summary>
''' Returns the chosen row's position to the caller as text. The caller reads selectValue after
''' ShowDialog reports OK.
''' </summary>
Public Class dlg_code_select
    ''' <summary>
    ''' Binding manager for dt, taken in the Load handler; the navigation buttons move its Position,
    ''' which moves the grid's current row.
    ''' </summary>
    Dim cm As BindingManagerBase
    ''' <summary>
    ''' The caller must set dt before the form loads, because the Load handler binds the grid to it.
    ''' </summary>
    Public dt As DataTable
    Public selectValue As String

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The binding manager keeps Position inside the row range, so clicking on the last row
        ' leaves it there.
        cm.Position += 1

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        cm.Position += 1

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' On the first row the position stays at zero.
        cm.Position -= 1

    End Sub

    Private Sub DataGrid1_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs)

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGrid2_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The integer row index is stored as text, so the third row gives "2".
        selectValue = Me.DataGrid1.CurrentRowIndex
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub dlg_code_select_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.DataGrid1.DataSource = dt
        ' The grid and cm share the form's manager for dt, so their positions stay in step.
        cm = Me.BindingContext(dt)
    End Sub
End Class
