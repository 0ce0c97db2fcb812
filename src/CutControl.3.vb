Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D

Partial Public Class CutControl
    Inherits System.Windows.Forms.UserControl
End Class
