Public Class Advancesearch
    Inherits System.Windows.Forms.Form
End Class
