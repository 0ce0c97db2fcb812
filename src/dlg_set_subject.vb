''' <summary>
''' A Form subclass with no members, fields or handlers declared here.
''' </summary>
Public Class dlg_set_subject
    Inherits System.Windows.Forms.Form
End Class
