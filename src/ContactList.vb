Public Class ContactList
    Inherits System.Windows.Forms.Form
End Class
