''' <summary>
''' Progress dialog of the picture recognition; pic_Distinguish holds it in a field and calls none
''' of its members.
''' </summary>
Public Class dlg_jingdu
    Inherits System.Windows.Forms.Form
End Class
