Public Class MinistryList
    Inherits System.Windows.Forms.Form
End Class
