Public Class Visitbooklist
    Inherits System.Windows.Forms.Form
End Class
