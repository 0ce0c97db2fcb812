''' <summary>
''' An empty Form subclass: every member here comes from Form itself.
''' </summary>
Public Class dlg_jingdu
    Inherits System.Windows.Forms.Form
End Class
