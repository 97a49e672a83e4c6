' Lists the databases a DocX can target and passes the chosen one to Parent, using PEDUC when none
' is given.
Imports System.Data.SqlClient

Public Class DocX
    Inherits Parent

    '' Databases
    Public Enum DB As Integer
        PEDUC = 0
        PISMII
        SGDIS
        PSOAP
    End Enum

    Public Sub New()
        MyBase.New(DB.PEDUC)
    End Sub

    Public Sub New(ByVal pDatabase As DB)
        MyBase.New(pDatabase)
    End Sub

End Class
