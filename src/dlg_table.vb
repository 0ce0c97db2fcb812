Imports System.Data.OleDb


Public Class dlg_table

#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub

#End Region


    ''' <summary>
    ''' Holds the result of the last Query call; Query replaces it with a new table each time, so
    ''' any binding must be set up again afterwards.
    ''' </summary>
    Public dt As DataTable
    ''' <summary>
    ''' Set both before showing the form: tj is run as the SQL text, and table_name only becomes the
    ''' window title.
    ''' </summary>
    Public table_name, tj As String

    ''' <summary>
    ''' Tracks the grid's current row for dt; setting Position selects that row in DataGrid3.
    ''' </summary>
    Private bmg As BindingManagerBase
    Private r As String



    ''' <summary>
    ''' Moves to the last row, index Count - 1, so a table of 5 rows ends on position 4.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MsgBox(dt.Rows.Count)
        bmg.Position = dt.Rows.Count - 1
    End Sub

    ''' <summary>
    ''' Steps the position through every row in turn, from 0 up to Count - 1, and stops on the last
    ''' one; the loop body does not run on an empty table.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        For i = 1 To dt.Rows.Count()
            bmg.Position = i - 1
        Next
    End Sub

    ''' <summary>
    ''' The blank row joins dt's rows, so bmg.Count grows by one and Count - 1 lands on the new row.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim newCompany As DataRow = dt.NewRow()
        dt.Rows.Add(newCompany)
        MsgBox("Place your curser in the last row, second cell (ContractText) and type your data.")
        bmg.Position = bmg.Count - 1
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

    End Sub

    Private Sub DataGrid3_Navigate(ByVal sender As System.Object, ByVal e As System.Windows.Forms.NavigateEventArgs) Handles DataGrid3.Navigate

    End Sub

    ''' <summary>
    ''' Query must run first because it assigns a new table to dt; the grid and bmg are then bound
    ''' to that new table.
    ''' </summary>
    Private Sub dlg_table_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Call Query(tj, table_name)


        DataGrid3.DataSource = dt
        bmg = Me.BindingContext.Item(dt)

        Me.Text = table_name

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' Fill opens the connection itself and closes it again, then the rows land in a fresh table
    ''' that is both stored in dt and returned.
    ''' </summary>
    Public Function Query(ByVal sql As String, ByVal tableName As String) As DataTable
        Dim connection As New OleDbConnection(MDIParent1.str)
        Dim dataAdapter As New OleDbDataAdapter(sql, connection)
        dt = New DataTable()
        dataAdapter.Fill(dt)
        Return dt
    End Function

    Private Sub tgb(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub data_table_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataGrid3.DataSource = dt
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

End Class
