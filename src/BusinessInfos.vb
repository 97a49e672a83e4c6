Public Class BusinessInfos
    Inherits System.Windows.Forms.Form
End Class
