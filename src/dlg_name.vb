''' <summary>
''' Declares no members of its own; it is a bare Form.
''' </summary>
Public Class dlg_name
    Inherits System.Windows.Forms.Form
End Class
