''' <summary>The kind of database (mysql or oracle) that dlg_files queries, from the settings.</summary>
Public Class constr
    Public Shared ReadOnly Instance As New constr

    Public db As String = System.Configuration.ConfigurationManager.AppSettings("db")
End Class
