' Edits the member details of one existing row of ch3_bcloth3, picked by id, and marks that row
' with isMember = 1. The host sets flag, id, product_type and the six price fields before the
' control loads. When flag is "update", loading fills the five text boxes from that row. Button1
' checks that realname and phone are filled, then calls Add or Update. Both run the same
' parameterized UPDATE through OleDbHelper and differ only in their messages, and Update also
' closes the parent form when it succeeds.
Imports System.Data.OleDb

Public Class uc_memberAdd
    ''' <summary>
    ''' "add" sends Button1 to Add. Any other value, including Nothing, goes to Update. Only
    ''' "update" makes GetUserInfo read the row into the boxes when the control loads.
    ''' </summary>
    Public flag As String
    ''' <summary>
    ''' Key of the row that is read on load and changed by both saves; it is joined into the SQL
    ''' text rather than passed as a parameter.
    ''' </summary>
    Public id As Integer

    Dim strSql As String
    ''' <summary>
    ''' Holds the row read on load. Once it is set, GetUserInfo skips the query, so later calls do
    ''' not overwrite what the user typed.
    ''' </summary>
    Dim dt As DataTable
    ''' <summary>
    ''' These values come only from the host and never from the text boxes; a field left as Nothing
    ''' is saved as an empty string.
    ''' </summary>
    Public product_type As String
    Public price1 As String
    Public price2 As String
    Public price3 As String
    Public price4 As String
    Public price5 As String
    Public price6 As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' After load this call changes nothing, because dt is already set or flag is not "update".
        Me.GetUserInfo()
        ' Only the first failed check is reported, realname before phone; email, qq and address
        ' may be left empty.
        If Me.realname.Text = String.Empty Then
            MessageBox.Show("VIP名称不能为空.")
        ElseIf Me.phone.Text = String.Empty Then
            MessageBox.Show("电话号码不能为空.")
        Else
            If flag = "add" Then
                Me.Add()
            Else
                Me.Update()
            End If
        End If

    End Sub

    Private Sub Add()
        MessageBox.Show(id)
        Me.GetUserInfo()

        ' Add inserts nothing: it updates the existing row with this id. OleDb fills the ?
        ' placeholders by position, so the parameter array must follow the order of the SQL.
        strSql = "update ch3_bcloth3 set isMember = 1,realname=?, handphone = ?, " & _
        "email = ?, qq = ?, address = ?, " & _
         "product_type=?,price1=?,price2=?,price3=?, " & _
         "price4=?,price5=?,price6=? where id = " & Me.id

        ' If(x, String.Empty) sends an empty string when a host field is Nothing.
        Dim parameters As OleDbParameter() = { _
            New OleDbParameter("@realname", Me.realname.Text), _
            New OleDbParameter("@handphone", Me.phone.Text), _
            New OleDbParameter("@email", Me.email.Text), _
            New OleDbParameter("@qq", Me.qq.Text), _
            New OleDbParameter("@address", Me.address.Text), _
            New OleDbParameter("@product_type", If(product_type, String.Empty)), _
            New OleDbParameter("@price1", If(price1, String.Empty)), _
            New OleDbParameter("@price2", If(price2, String.Empty)), _
            New OleDbParameter("@price3", If(price3, String.Empty)), _
            New OleDbParameter("@price4", If(price4, String.Empty)), _
            New OleDbParameter("@price5", If(price5, String.Empty)), _
            New OleDbParameter("@price6", If(price6, String.Empty))}

        Dim excuteResult As Integer = OleDbHelper.ExecuteNonQuery(CommandType.Text, strSql, parameters)
        ' A result above zero counts as saved; a result of zero, for example when no row has this
        ' id, shows the failure message.
        If excuteResult > 0 Then
            MessageBox.Show("成功添加VIP客户.")
        Else
            MessageBox.Show("保存失败.")
        End If
    End Sub
    Private Sub Update()
        Me.GetUserInfo()
        strSql = "update ch3_bcloth3 set isMember = 1,realname=?, handphone = ?, " & _
        "email = ?, qq = ?, address = ?, " & _
           "product_type=?,price1=?,price2=?,price3=?, " & _
           "price4=?,price5=?,price6=? where id = " & Me.id

        Dim parameters As OleDbParameter() = { _
            New OleDbParameter("@realname", Me.realname.Text), _
            New OleDbParameter("@handphone", Me.phone.Text), _
            New OleDbParameter("@email", Me.email.Text), _
            New OleDbParameter("@qq", Me.qq.Text), _
            New OleDbParameter("@address", Me.address.Text), _
            New OleDbParameter("@product_type", If(product_type, String.Empty)), _
            New OleDbParameter("@price1", If(price1, String.Empty)), _
            New OleDbParameter("@price2", If(price2, String.Empty)), _
            New OleDbParameter("@price3", If(price3, String.Empty)), _
            New OleDbParameter("@price4", If(price4, String.Empty)), _
            New OleDbParameter("@price5", If(price5, String.Empty)), _
            New OleDbParameter("@price6", If(price6, String.Empty))}

        Dim excuteResult As Integer = OleDbHelper.ExecuteNonQuery(CommandType.Text, strSql, parameters)
        If excuteResult > 0 Then
            MessageBox.Show("成功更新VIP客户.")
            ' ParentForm is Nothing when the control is not placed on a form, and then nothing is
            ' closed.
            If Me.ParentForm IsNot Nothing Then Me.ParentForm.Close()
        Else
            MessageBox.Show("更新失败.")
        End If
    End Sub

    ''' <summary>
    ''' This method runs on Load and is also called by Button1, Add and Update.
    ''' </summary>
    Private Sub GetUserInfo() Handles MyBase.Load
        ' The row is read once, when the control loads, so later calls keep the user's edits.
        If Me.flag = "update" AndAlso Me.dt Is Nothing Then
            Me.strSql = "select * from ch3_bcloth3 where id = " & Me.id
            Me.dt = OleDbHelper.ExecuteDataTable(CommandType.Text, Me.strSql, Nothing)
            ' Rows(0) needs the query to return a row; if no row has this id, loading throws.
            Me.realname.Text = cast(Me.dt.Rows(0)("realname"))
            Me.phone.Text = cast(Me.dt.Rows(0)("handphone"))
            Me.email.Text = cast(Me.dt.Rows(0)("email"))
            Me.qq.Text = cast(Me.dt.Rows(0)("qq"))
            Me.address.Text = cast(Me.dt.Rows(0)("address"))
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton1.CheckedChanged

    End Sub

End Class
