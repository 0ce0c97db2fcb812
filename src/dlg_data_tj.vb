Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports CSUST.Data
Imports MultiColumnComboBoxEx.MultiColumnComboBoxEx
Imports ocr

''' <summary>
''' Shows the template item rows for the data table typed into data_table in DataGrid3, and stops
''' the dialog from closing with OK while keyword still holds text. data_structure_refresh reads the
''' rows through AppMain.Template.TemplateItems. It filters by field id as well when
''' template_item_field_id is filled in. It then binds the first result table to the grid with a
''' style that shows only its id column. br_hs keeps the binding manager of the table loaded last.
''' </summary>
Public Class dlg_data_tj
    ''' <summary>
    ''' Replaced on each call to data_structure_refresh that loads a table, so it always follows the
    ''' rows most recently shown in DataGrid3.
    ''' </summary>
    Dim br_hs As BindingManagerBase
    Dim data_bind As Boolean
    Public is_load As Boolean
    Public upid As String
    Public up_datatable As String
    Public up_datatable_divname As String
    ''' <summary>
    ''' Runs on every close. An OK result with text still in keyword shows a prompt to press the add
    ''' button and cancels the close. The dialog stays open until keyword is emptied or the result
    ''' is no longer OK.
    ''' </summary>
    Private Sub dlg_data_tj_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If DialogResult = Windows.Forms.DialogResult.OK And keyword.Text <> "" Then
            MessageBox.Show("请点击添加按钮，保存此设置！")
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Does nothing when data_table is empty. An empty template_item_field_id selects the two-key
    ''' query, and any other value selects the three-key query. Both results are expected to hold at
    ''' least one table.
    ''' </summary>
    Public Sub data_structure_refresh()
        Dim ds_select As DataSet

        If data_table.Text <> "" Then
            If template_item_field_id.Text = "" Then
                ds_select = AppMain.Template.TemplateItems.GetByTemplateIdAndItemId(AppMain.Template.TemplateId, data_table.Text)
            Else
                ds_select = AppMain.Template.TemplateItems.GetByTemplateIdAndItemIdAndItemFieldId(AppMain.Template.TemplateId, data_table.Text, template_item_field_id.Text)
            End If

            Me.DataGrid3.DataSource = ds_select.Tables(0)
            ' For example, table "orders" gives the caption "orders 数据表".
            Me.DataGrid3.CaptionText = data_table.Text & " 数据表"
            ' Taken from the form's BindingContext for the same table object bound to the grid, so
            ' its position tracks the grid's current row.
            br_hs = Me.BindingContext(ds_select.Tables(0))
            Dim myGridTableStyle3 As New DataGridTableStyle
            ' Must equal the bound table's name, or the grid ignores this style and shows its
            ' default columns instead of only the id column.
            myGridTableStyle3.MappingName = ds_select.Tables(0).TableName
            Dim rowid As DataGridTextBoxColumn
            rowid = New DataGridTextBoxColumn
            rowid.MappingName = "id"
            rowid.HeaderText = "row ID"
            rowid.Alignment = HorizontalAlignment.Center
            rowid.Width = 60
            myGridTableStyle3.GridColumnStyles.Add(rowid)

            ' Clearing first keeps repeated refreshes from adding a second style with the same
            ' mapping name, which the style collection would reject.
            Me.DataGrid3.TableStyles.Clear()
            Me.DataGrid3.TableStyles.Add(myGridTableStyle3)

        End If
        

    End Sub
    Private Sub template_item_field_id_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
         
    End Sub
    Private Sub template_item_field_id_Validating(ByVal sender As Object, ByVal e As System.EventArgs)
     
    End Sub
    Private Sub DataGrid3_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs)
      
    End Sub
    Private Sub TextBox2_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
           
    End Sub
  
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
 
    End Sub
    Public Sub data_refresh()
     
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
      
    End Sub

    Private Sub ComboBox1_Validating(ByVal sender As Object, ByVal e As System.EventArgs)
    
    End Sub

    Private Sub data_table_Validating(ByVal sender As Object, ByVal e As System.EventArgs)
  
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
