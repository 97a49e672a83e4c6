Public Class ContactGroupList
    Inherits System.Windows.Forms.Form
End Class
