-- The PEDUC database schema: the menu tree and users' permissions that Parent.vb reads through
-- its stored procedures. Run once by the SQL Server stand-in (or by sqlcmd on a real server)
-- when the database does not exist yet.
-- Menu 1 is the root. A permission belongs to a menu; a menu is checked as the permission of
-- the same id that belongs to that menu, so Permisos answers for a menu as for a permission.
CREATE TABLE [dbo].[Menu] (
    [id] int NOT NULL PRIMARY KEY,
    [Parent] int NULL,
    [Title] nvarchar(100) NOT NULL,
    [ImgFile] nvarchar(200) NOT NULL
)
GO
CREATE TABLE [dbo].[Permiso] (
    [id] int NOT NULL PRIMARY KEY,
    [IdMenu] int NOT NULL,
    CONSTRAINT [FK_Permiso_Menu] FOREIGN KEY ([IdMenu]) REFERENCES [dbo].[Menu] ([id])
)
GO
CREATE TABLE [dbo].[UsuarioPermiso] (
    [IdUsr] varchar(50) NOT NULL,
    [IdPermiso] int NOT NULL,
    [Concedido] int NOT NULL,
    CONSTRAINT [PK_UsuarioPermiso] PRIMARY KEY ([IdUsr], [IdPermiso]),
    CONSTRAINT [FK_UsuarioPermiso_Permiso] FOREIGN KEY ([IdPermiso]) REFERENCES [dbo].[Permiso] ([id])
)
GO
-- One row per grant: 1 granted or 0 denied, then the menu the permission belongs to.
CREATE PROCEDURE [dbo].[Permisos] @prmIdUsr varchar(50), @prmIdPermiso int AS
SELECT u.Concedido, p.IdMenu FROM Permiso p INNER JOIN UsuarioPermiso u ON u.IdPermiso = p.id
WHERE u.IdUsr = @prmIdUsr AND p.id = @prmIdPermiso
GO
CREATE PROCEDURE [dbo].[FatherOfMenu] @prmMenu int AS
SELECT [Parent] AS id FROM Menu WHERE id = @prmMenu AND [Parent] IS NOT NULL
GO
CREATE PROCEDURE [dbo].[List_Children] @prmMenu int AS
SELECT id, ImgFile, Title FROM Menu WHERE [Parent] = @prmMenu ORDER BY id
GO
INSERT INTO [dbo].[Menu] ([id], [Parent], [Title], [ImgFile]) VALUES (1, NULL, N'PEDUC', N'')
GO
