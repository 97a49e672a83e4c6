Public Class StateList
    Inherits System.Windows.Forms.Form
End Class
