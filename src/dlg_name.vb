''' <summary>
''' Name dialog of the property panel; the panel holds it in a field and calls none of its members.
''' </summary>
Public Class dlg_name
    Inherits System.Windows.Forms.Form
End Class
