Public Class CountryList
    Inherits System.Windows.Forms.Form
    Friend DocXDataSet As New DocXDataSet
    Friend CountryTableAdapter As New DocXDataSetTableAdapters.CountryTableAdapter
    Friend BindingSource1 As New BindingSource
End Class
