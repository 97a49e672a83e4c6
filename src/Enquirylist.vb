Public Class Enquirylist
    Inherits System.Windows.Forms.Form
End Class
