''' <summary>
''' Subject dialog; power and the property panel hold it in fields and call none of its members.
''' </summary>
Public Class dlg_set_subject
    Inherits System.Windows.Forms.Form
End Class
