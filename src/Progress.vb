Public Class Progress
    Inherits System.Windows.Forms.Form
End Class
