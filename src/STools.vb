Public Class STools
    Inherits System.Windows.Forms.Form
End Class
