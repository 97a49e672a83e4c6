Public Class Support
    Inherits System.Windows.Forms.Form
End Class
