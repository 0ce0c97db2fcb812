''' <summary>The connection string of the Access database that the settings name ("access").</summary>
Public Class MDIParent1
    Public Shared ReadOnly Property str As String
        Get
            Return System.Configuration.ConfigurationManager.ConnectionStrings("access").ConnectionString
        End Get
    End Property
End Class
