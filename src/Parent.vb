' Base class that keeps one SqlConnection shared by every instance, opened by the first
' constructor call, and runs stored procedures on it to check permissions and build menu HTML.
' Each query first calls CnOpen, which reopens the connection if needed and replaces the
' instance's command, and only then sets the procedure name and parameters on myCommand.
' Permission checks pass back and forth between Verificar and VerificarPadres, climbing the menu
' tree until a parent of 1 is reached. Errors are caught and shown to the user through InfoFallo
' instead of being thrown.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports DocX.Common.Men
Public Class Parent

    '' Valores devueltos
    Public Enum RTaRS
        Exito = 0
        Fallo = 1
        FalloEnProceso = 2
    End Enum

    '' Tipos base
#Region "TBase"
    Public Enum TBase
        Chance = 0
        Menu
        Modulo
        Vista
        Permiso
        Profile
        User
        Password
    End Enum
#End Region

    '' Nivel de aislamiento de la transaccion
    Public Shared ActualTransaction As IsolationLevel = IsolationLevel.ReadCommitted

    '' Indica cual es la transacion en uso 
    Public Shared Ptraction As SqlTransaction = Nothing

    '' Conexiones que se utilizaran
    Public Shared connection As SqlConnection = Nothing

    ''' <summary>
    ''' One command per instance, replaced by CnOpen before each query, so every stored procedure
    ''' call starts with an empty parameter collection.
    ''' </summary>
    Friend WithEvents myCommand As SqlCommand

    ''' <summary>
    ''' Only the first instance in the process creates the connection. Later instances reuse it
    ''' whatever database they pass, because the shared field is no longer Nothing.
    ''' </summary>
    Public Sub New(ByVal pDatabase As DocX.DB)

        '' Verificar cuando la variable de conexion ha sido instanciada
        If connection Is Nothing Then

            Try
                ' Only the PEDUC case assigns a connection, built from the connection string in
                ' the application settings.
                Select Case pDatabase
                    Case DocX.DB.PEDUC
                        connection = New SqlConnection(My.Settings.PEDUCConnectionString)
                    Case DocX.DB.PISMII

                    Case DocX.DB.SGDIS

                    Case DocX.DB.PSOAP

                End Select

                If connection.State = ConnectionState.Closed Then
                    connection.Open()
                End If


            Catch ex As Exception
                ' Any failure, including a failed open, is reported and the constructor still
                ' completes.
                InfoFallo(ex)
            End Try

        End If
    End Sub

#Region "msgFallo"
    '' Permite la captura de fallos en el sistema:
    Public Sub InfoFallo(ByVal ex As Exception)
        ' Shows a modal critical alert with one OK button. Every catch block in the class routes
        ' here, so failures reach the user instead of the caller.
        MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.SystemModal + MsgBoxStyle.OKOnly, "Alerta")
    End Sub
#End Region

#Region "Cifrar"
    '' Cifrado irreversible estandar:
    Public Shared Function Cifrar(ByVal pTexto As String) As String
        ' Shared, so text can be hashed without an instance and therefore without opening a
        ' connection.
        Return GetMd5Hash(pTexto)
    End Function
#End Region

#Region "Permisos"
    '' Metodo que verifica los permisos:
    Public Function Verificar(ByVal pUser As String, ByVal pPermiso As Integer) As Boolean

        If CnOpen(True) Then
            myCommand.CommandType = CommandType.StoredProcedure
            myCommand.CommandText = "Permisos"

            With myCommand.Parameters
                .Add("@prmIdUsr", SqlDbType.VarChar, 50).Value = pUser
                .Add("@prmIdPermiso", SqlDbType.Int).Value = pPermiso
            End With

            Dim rst As SqlDataReader = myCommand.ExecuteReader
            While rst.Read
                ' A first column of 1 grants the permission and carries the menu id in column 1,
                ' and 0 denies it. Any other value moves on to the next row, and if no row
                ' decides, the result is False.
                Select Case rst.Item(0)
                    Case 1
                        Dim menuId As Integer = rst.Item(1)
                        ' Closed before recursing, because VerificarPadres runs another query on
                        ' the same shared connection, which by default accepts one open reader at
                        ' a time.
                        rst.Close()
                        Return VerificarPadres(pUser, menuId)
                    Case 0
                        rst.Close()
                        Return False
                End Select
            End While
            rst.Close()

        End If

        Return False
    End Function
#End Region

#Region "VerificarPadres"
    ''' <summary>
    ''' Walks up the menu tree. For example, if FatherOfMenu gives parent 4 for menu 12, permission
    ''' 4 is checked and, if granted, its menu's parent is looked up in turn. A parent of 1 ends the
    ''' walk with True, and an empty result gives False.
    ''' </summary>
    Private Function VerificarPadres(ByVal pUser As String, ByVal pMenuId As Integer) As Boolean

        If Not CnOpen(True) Then Return False

        With myCommand
            .CommandType = CommandType.StoredProcedure
            .CommandText = "FatherOfMenu"
            .Parameters.Add("@prmMenu", SqlDbType.Int).Value = pMenuId
        End With

        Dim rst As SqlDataReader = myCommand.ExecuteReader

        Dim idMenu As Integer = 0
        While rst.Read
            ' Only the first row is used, and the reader is closed right away so the next check
            ' can use the connection.
            idMenu = rst.Item("id")
            rst.Close()
            If idMenu <> 1 Then
                '' No es el menu del proyecto entonces volvemos a entretenernos en la recursividad
                Return Verificar(pUser, idMenu, 2)
            Else
                '' Es el menu de la database
                Return True
            End If
        End While
        rst.Close()
        Return False
    End Function

#End Region

#Region "Verificar (Sobrecarga)"
    ''' <summary>
    ''' Runs the same check as the public Verificar, with a parent menu id passed as the permission
    ''' id, so the two methods recurse until a denial or a parent of 1.
    ''' </summary>
    Private Function Verificar(ByVal pUser As String, ByVal pPermiso As Integer, ByVal i As Integer) As Boolean

        If CnOpen(True) Then

            myCommand.CommandType = CommandType.StoredProcedure
            myCommand.CommandText = "permisos"

            With myCommand.Parameters
                .Add("@prmIdUsr", SqlDbType.VarChar, 50).Value = pUser
                .Add("@prmIdPermiso", SqlDbType.Int).Value = pPermiso
            End With

            Dim rst As SqlDataReader = myCommand.ExecuteReader
            While rst.Read
                Select Case rst.Item(0)
                    Case 1
                        Dim menuId As Integer = rst.Item(1)
                        rst.Close()
                        Return VerificarPadres(pUser, menuId)
                    Case 0
                        rst.Close()
                        Return False
                End Select

            End While
            rst.Close()

        End If

        Return False

    End Function
#End Region

#Region "ListarMenus"
    '' Metodo que lista los menus:
    Public Function ListarMenus() As String

        ' Starts from InitMenu's empty string, so if the connection fails the caller gets an empty
        ' string with no clearing div.
        Dim pnlHtml As String = InitMenu()
        If CnOpen(True) Then
            myCommand.CommandType = CommandType.StoredProcedure
            myCommand.CommandText = "List_Children"
            ' Menu 1 is the root, so only its direct children become top-level items.
            myCommand.Parameters.Add("@prmMenu", SqlDbType.Int).Value = 1
            Using rst As SqlDataReader = myCommand.ExecuteReader
            While rst.Read
                ' Column 0 is passed as the link, so each item's link carries that row's value.
                pnlHtml += AddItem(rst.Item("ImgFile"), rst.Item("Title"), rst.Item(0))
            End While
            End Using

            pnlHtml += "<div class=""clear""></div>"

        End If
        Return pnlHtml
    End Function
#End Region

#Region "addMenuItem"
    '' Agrega una opcion a la menu
    Private Function AddItem(ByVal pImage As String, ByVal pTitle As String, ByVal pLink As String) As String

        Dim link As String = ""
        Dim menu As Boolean = False
        Dim img As String = ""

        ' A non-empty link gives an href. An empty one marks the item as a submenu holder that
        ' gets mouse and focus handlers instead.
        If Not String.IsNullOrEmpty(pLink) Then
            link = "href=""index.aspx?d=7&menu=" & pLink & """"
        Else
            menu = True
        End If

        If Not String.IsNullOrEmpty(pImage) Then
            img = "<img src=""" & pImage & """ /><br/>"
        End If

        Dim strItem As String

        If menu Then
            '' El menu no tiene links
            strItem = "<a " & link & " onmouseover=""showSubMenu(" & pLink & ")"" onmouseout=""hideSubMenu(" & pLink & ")"" onfocus=""showSubMenu(" & pLink & ")"" >" & img & """" & pTitle & """" + "</a>"
        Else
            ' Example: image "a.png", title Ventas, link 5 give <a
            ' href="index.aspx?d=7&menu=5"><img src="a.png" /><br/>"Ventas"</a>, with the title
            ' wrapped in literal quotes.
            strItem = "<a " & link & ">" & img & """" & pTitle & """" + "</a>"
        End If


        Return strItem


    End Function

#End Region

#Region "InitMenu"
    '' Inicia el menu:
    Private Function InitMenu() As String

        Dim pnlHtml As String = ""

        Return pnlHtml

    End Function
#End Region

#Region "CnOpen"
    '' Asegura que la coneccion este abierta:
    Private Function CnOpen(ByVal pCreateCommand As Boolean) As Boolean
        Try
            ' When asked, a new command is created so that parameters from an earlier query never
            ' carry over.
            If connection.State = ConnectionState.Open Then
                If pCreateCommand Then
                    myCommand = New SqlCommand()
                    myCommand.Connection = connection
                End If
                Return True
            Else
                If CnReOpen() Then
                    If pCreateCommand Then
                        myCommand = New SqlCommand()
                        myCommand.Connection = connection
                    End If
                    Return True
                End If
                ' CnReOpen has already reported why the reopen failed.
                Return False
            End If
        Catch ex As Exception
            ' After the error is reported, execution reaches End Function, so the function returns
            ' the default False.
            InfoFallo(ex)
        End Try


    End Function
#End Region

#Region "CnReOpen"
    Private Function CnReOpen() As Boolean
        Try
            connection.Open()
            Return True
        Catch ex As Exception
            InfoFallo(ex)
            Return False
        End Try
    End Function
#End Region

#Region "CnClose"
    Private Function CnClose() As Boolean
        Try
            ' Closes the shared connection for every instance at once.
            connection.Close()
            Return True
        Catch ex As Exception
            InfoFallo(ex)
            Return False
        End Try
    End Function
#End Region

End Class
