''' <summary>
''' Property store of the settings panels: tables of values by field name. The current settings
''' are the table with the empty name; setHash without a field and getHash use them.
''' </summary>
Public Module gclass
    Private ReadOnly tables As New Dictionary(Of String, Hashtable)

    Public Sub setHash(ByVal field As String, ByVal key As String, ByVal value As Object)
        If Not tables.ContainsKey(field) Then tables(field) = New Hashtable
        tables(field)(key) = value
    End Sub

    Public Sub setHash(ByVal key As String, ByVal value As Object)
        setHash("", key, value)
    End Sub

    ''' <summary>The stored value, or "" when the current settings hold none.</summary>
    Public Function getHash(ByVal key As String) As Object
        If tables.ContainsKey("") AndAlso tables("")(key) IsNot Nothing Then Return tables("")(key)
        Return ""
    End Function

    ''' <summary>
    ''' Stores the value of the editor named name (found among controls and their children) in the
    ''' current settings. The value is read as the editor's type holds it; kind names the editor
    ''' kind of the handler that calls.
    ''' </summary>
    Public Sub copy_objct(ByVal name As String, ByVal controls As Control.ControlCollection, ByVal kind As String)
        Dim found As Control() = controls.Find(name, True)
        If found.Length = 0 Then Exit Sub
        Dim o As Control = found(0)
        If TypeOf o Is uc_select_color Then
            setHash(name, CType(o, uc_select_color).text_color.BackColor)
        ElseIf TypeOf o Is uc_img_select Then
            setHash(name, CType(o, uc_img_select).img_path.Text.Trim)
        ElseIf TypeOf o Is NumericUpDown Then
            setHash(name, CType(o, NumericUpDown).Value)
        ElseIf TypeOf o Is CheckBox Then
            setHash(name, CType(o, CheckBox).Checked)
        Else
            setHash(name, o.Text)
        End If
    End Sub
End Module
