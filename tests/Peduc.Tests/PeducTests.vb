Imports System.Data.SqlClient

Public Class PeducTests

    ''' <summary>Creating Form1 as the program does builds DocX, which opens the connection.</summary>
    Private Shared Function Connected() As SqlConnection
        ' Mono's settings provider reads no <connectionStrings>: take this run's from the test config.
        Global.DocX.My.MySettings.Default("PEDUCConnectionString") = Configuration.ConfigurationManager.OpenExeConfiguration(GetType(PeducTests).Assembly.Location).ConnectionStrings.ConnectionStrings("DocX.My.MySettings.PEDUCConnectionString").ConnectionString
        ' The form is created and disposed only for the side effect of its construction, which
        ' leaves the shared connection in Parent.connection. Each call repeats this.
        Using f As New Form1()
        End Using
        ' The returned connection is shared and stays open after the form is disposed.
        Return Parent.connection
    End Function

    Private Shared Sub Exec(ByVal sql As String)
        ' The command is disposed, but the shared connection it uses stays open for the later
        ' calls.
        Using cmd As New SqlCommand(sql, Connected())
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub Form1StartsAndConnectsToPeduc()
        Assert.Equal(ConnectionState.Open, Connected().State)
        Assert.Equal("PEDUC", Connected().Database)
    End Sub

    <Fact>
    Public Sub VerificarWalksTheMenusUpToMenuOne()
        ' Menus 110 (under 1) and 111 (under 110); permission 112 belongs to menu 111.
        Exec("INSERT INTO Menu (id, Parent, Title, ImgFile) VALUES (110, 1, 'A', 'a.png'), (111, 110, 'B', 'b.png'), (119, NULL, 'Orphan', 'o.png')")
        ' The menus are 111 under 110 under 1, and 119 with a null parent. Permissions 111, 112
        ' and 113 belong to menu 111, and 118 and 119 belong to menu 119.
        Exec("INSERT INTO Permiso (id, IdMenu) VALUES (110, 110), (111, 111), (112, 111), (113, 111), (119, 119), (118, 119)")
        ' The user ana is granted every permission here except 113, which is stored with Concedido
        ' 0. The user luis has no rows at all.
        Exec("INSERT INTO UsuarioPermiso (IdUsr, IdPermiso, Concedido) VALUES ('ana', 112, 1), ('ana', 111, 1), ('ana', 110, 1), ('ana', 113, 0), ('ana', 118, 1), ('ana', 119, 1)")
        Dim p As New DocX.DocX()
        ' Permission 112 belongs to menu 111, and its walk goes 111, then 110, then 1. Permission
        ' 113 is denied, 114 has no row, and luis has no grants.
        Assert.True(p.Verificar("ana", 112))
        Assert.False(p.Verificar("ana", 113))
        Assert.False(p.Verificar("ana", 114))
        Assert.False(p.Verificar("luis", 112))
        ' Menu 119 has no parent row on the way to menu 1.
        Assert.False(p.Verificar("ana", 118))
    End Sub

    <Fact>
    Public Sub ListarMenusLinksTheChildrenOfMenuOne()
        Exec("INSERT INTO Menu (id, Parent, Title, ImgFile) VALUES (120, 1, 'Inicio', 'i.png')")
        Dim html As String = New DocX.DocX().ListarMenus()
        ' Each child of menu 1 becomes a link with d=7 and the menu's id, showing its image and
        ' its title, which is quoted after a line break.
        Assert.Contains("<a href=""index.aspx?d=7&menu=120""><img src=""i.png"" /><br/>""Inicio""</a>", html)
        Assert.EndsWith("<div class=""clear""></div>", html)
    End Sub

    <Fact>
    Public Sub CifrarGivesTheMd5OfTheText()
        ' Expected output is the 32 lowercase hex digits of the MD5 digest of "abc".
        Assert.Equal("900150983cd24fb0d6963f7d28e17f72", Parent.Cifrar("abc"))
    End Sub
End Class
