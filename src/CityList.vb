Public Class CityList
    Inherits System.Windows.Forms.Form
End Class
