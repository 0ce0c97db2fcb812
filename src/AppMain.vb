''' <summary>
''' The template in use: its id and its items (rows of id, template_id, item_id, item_field_id)
''' that dlg_data_tj lists by table and field.
''' </summary>
Public Class AppMain
    ''' <summary>
    ''' One shared instance holds the current template for every caller.
    ''' </summary>
    Public Shared ReadOnly Template As New AppMain

    Public TemplateId As String = ""
    Public ReadOnly TemplateItems As New AppMainTemplateItems
End Class

Public Class AppMainTemplateItems
    Public ReadOnly items As New DataTable("template_items")

    Public Sub New()
        ' Columns added by name alone are String columns, so the filters below compare row values
        ' with the given ids as text.
        For Each c As String In New String() {"id", "template_id", "item_id", "item_field_id"}
            items.Columns.Add(c)
        Next
    End Sub

    Public Function GetByTemplateIdAndItemId(ByVal templateId As String, ByVal itemId As String) As DataSet
        Return select_items(Function(r) r("template_id") = templateId AndAlso r("item_id") = itemId)
    End Function

    Public Function GetByTemplateIdAndItemIdAndItemFieldId(ByVal templateId As String, ByVal itemId As String, ByVal itemFieldId As String) As DataSet
        Return select_items(Function(r) r("template_id") = templateId AndAlso r("item_id") = itemId AndAlso r("item_field_id") = itemFieldId)
    End Function

    Private Function select_items(ByVal match As Func(Of DataRow, Boolean)) As DataSet
        ' Clone copies the columns without rows; ImportRow then copies each row the predicate
        ' accepts, so no match still returns a DataSet holding one empty table.
        Dim result As DataTable = items.Clone()
        For Each r As DataRow In items.Rows
            If match(r) Then result.ImportRow(r)
        Next
        Dim ds As New DataSet
        ds.Tables.Add(result)
        Return ds
    End Function
End Class
