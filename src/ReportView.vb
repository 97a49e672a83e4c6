Public Class ReportView
    Inherits System.Windows.Forms.Form
    Public Shared sSelect As String
End Class
