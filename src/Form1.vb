' A form whose DocX field opens the shared PEDUC connection when the form is created.
Imports System.Net.Mail
Imports DocX.Menu.Men

Public Class Form1

    Dim myParent As New DocX
End Class
