''' <summary>
''' A form that declares nothing beyond what it inherits from Form.
''' </summary>
Public Class dlg_border
    Inherits System.Windows.Forms.Form
End Class
