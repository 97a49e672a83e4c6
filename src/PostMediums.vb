Public Class PostMediums
    Inherits System.Windows.Forms.Form
End Class
