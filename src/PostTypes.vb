Public Class PostTypes
    Inherits System.Windows.Forms.Form
End Class
