''' <summary>
''' Writes a settings panel's items into an XML file whose root is the panel's name. WritePath is
''' the folder of the path given (with a trailing \); the caller appends the file name.
''' </summary>
Public Class save_css_property_cls
    Public WritePath As String
    Private ReadOnly root_name As String

    Public Sub New(ByVal path As String, ByVal name As String)
        Me.WritePath = path.Substring(0, path.LastIndexOf("\") + 1)
        Me.root_name = name
    End Sub

    ''' <summary>Writes the item's current value into the file at once.</summary>
    Public Sub AddItem(ByVal name As String, ByVal o As Control)
        Dim value As String
        If TypeOf o Is uc_select_color Then
            value = CType(o, uc_select_color).color
        ElseIf TypeOf o Is CheckBox Then
            value = CType(o, CheckBox).Checked.ToString
        Else
            value = o.Text
        End If
        Dim doc As New XmlDocument
        Dim file As String = Me.WritePath.Replace("\", IO.Path.DirectorySeparatorChar)
        If IO.File.Exists(file) Then
            doc.Load(file)
        Else
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(file))
            doc.AppendChild(doc.CreateElement(Me.root_name))
        End If
        Dim item As XmlNode = doc.DocumentElement.SelectSingleNode(name)
        If item Is Nothing Then item = doc.DocumentElement.AppendChild(doc.CreateElement(name))
        item.InnerText = value
        doc.Save(file)
    End Sub
End Class
