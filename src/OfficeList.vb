Public Class OfficeList
    Inherits System.Windows.Forms.Form
    Friend DocXDataSet As New DocXDataSet
    Friend OfficeTableAdapter As New DocXDataSetTableAdapters.OfficeTableAdapter
    Friend BindingSource1 As New BindingSource
    Friend BindingSource2 As New BindingSource
    Friend Dcombo As New ToolStripComboBox
End Class
