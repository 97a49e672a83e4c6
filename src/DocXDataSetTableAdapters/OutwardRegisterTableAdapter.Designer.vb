Option Strict Off
Option Explicit On

Namespace DocXDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class OutwardRegisterTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Reads and writes OutwardRegister rows. Each query method swaps the one SelectCommand of
        ''' the shared adapter and overwrites parameter values on shared commands, so one instance
        ''' must not be used by two threads at once.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' A new adapter empties the target table before each Fill. Setting ClearBeforeFill to
            ' False makes a Fill add rows to what the table already holds.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The adapter is built on first use. InitAdapter reads Me.Connection, which in
                ' turn builds the connection if none exists yet.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' A Friend member is visible only inside this assembly. Reading it builds the connection
        ''' on first use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is assigned before Adapter and CommandCollection are read. Reading
                ' either for the first time runs InitAdapter or InitCommandCollection, and both
                ' take Me.Connection, so with this order the builders already pick up the new
                ' connection.
                Me._connection = value
                ' Each command keeps its own connection reference, so assigning the field alone
                ' does not move a command that already exists. The null checks skip write commands
                ' the adapter does not have.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' All nine prepared queries must share the same connection. A slot skipped here
                ' would keep running against the old connection.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' The commands are built on first use and bound to Me.Connection at that moment; a
                ' later Connection assignment rebinds them in the setter.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Only the Fill methods read this flag. The GetData methods always return a fresh table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            ' Building the adapter also reads Me.Connection for each write command, so the
            ' connection exists once this returns.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' Fill names its result set "Table" when no name is given. This mapping routes that
            ' set into the typed OutwardRegister table and each source column into the column of
            ' the same name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "OutwardRegister"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("EntryDate", "EntryDate")
            tableMapping.ColumnMappings.Add("OutwardNo", "OutwardNo")
            tableMapping.ColumnMappings.Add("PostMedium", "PostMedium")
            tableMapping.ColumnMappings.Add("PostDate", "PostDate")
            tableMapping.ColumnMappings.Add("DocNo", "DocNo")
            tableMapping.ColumnMappings.Add("PostType", "PostType")
            tableMapping.ColumnMappings.Add("Subject", "Subject")
            tableMapping.ColumnMappings.Add("DepartmentID", "DepartmentID")
            tableMapping.ColumnMappings.Add("PersonName", "PersonName")
            tableMapping.ColumnMappings.Add("Address", "Address")
            tableMapping.ColumnMappings.Add("CityID", "CityID")
            tableMapping.ColumnMappings.Add("Phone", "Phone")
            tableMapping.ColumnMappings.Add("Attachment", "Attachment")
            tableMapping.ColumnMappings.Add("LetterType", "LetterType")
            Me._adapter.TableMappings.Add(tableMapping)
            ' These are the commands Adapter.Update runs for deleted, added and modified rows.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' The row is found by ID alone. A delete goes through whatever other columns were
            ' changed by others since the row was read.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM OutwardRegister"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (ID = @Original_ID)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Original reads the ID the row had when it was loaded, so the WHERE still finds the
            ' stored row if the ID in the DataRow was edited.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' SCOPE_IDENTITY() gives the identity created by this INSERT in this batch, not one
            ' made by a trigger in another scope. The trailing SELECT therefore reads back the new
            ' row, and Adapter.Update can copy its ID into the DataRow.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[OutwardRegister] ([EntryDate], [OutwardNo], [PostMedium], [Pos"& _ 
                "tDate], [DocNo], [PostType], [Subject], [DepartmentID], [PersonName], [Address]"& _ 
                ", [CityID], [Phone], [Attachment], [LetterType]) VALUES (@EntryDate, @OutwardNo,"& _ 
                " @PostMedium, @PostDate, @DocNo, @PostType, @Subject, @DepartmentID, @PersonName"& _ 
                ", @Address, @CityID, @Phone, @Attachment, @LetterType);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, EntryDate, OutwardNo, Po"& _ 
                "stMedium, PostDate, DocNo, PostType, Subject, DepartmentID, PersonName, Address,"& _ 
                " CityID, Phone, Attachment, LetterType FROM OutwardRegister WHERE (ID = SCOPE_ID"& _ 
                "ENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Size 0 lets SqlClient take the length from the value, so InsertCommand sends strings
            ' and bytes whole and the column length decides. The sized parameters of UpdateCommand
            ' and of the query commands cut longer strings to their Size; a 60-character OutwardNo
            ' is cut to 50.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EntryDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutwardNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutwardNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostMedium", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PostMedium", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PostDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PostType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Subject", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subject", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepartmentID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepartmentID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PersonName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PersonName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CityID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CityID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Phone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Attachment", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Attachment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LetterType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LetterType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The trailing SELECT returns the row as stored, so Adapter.Update can copy those
            ' values back into the DataRow once the UPDATE has run.
            Me._adapter.UpdateCommand.CommandText = "UPDATE    OutwardRegister"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              EntryDate = @EntryDate, OutwardNo = @Out"& _ 
                "wardNo, PostMedium = @PostMedium, PostDate = @PostDate, DocNo = @DocNo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   PostType = @PostType, Subject = @Subject, DepartmentID = @DepartmentID, Perso"& _ 
                "nName = @PersonName, Address = @Address, CityID = @CityID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Phone ="& _ 
                " @Phone, Attachment = @Attachment, LetterType = @LetterType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (ID = @Origin"& _ 
                "al_ID); "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, EntryDate, OutwardNo, PostMedium, PostDate, DocNo, PostType,"& _ 
                " Subject, DepartmentID, PersonName, Address, CityID, Phone, Attachment, LetterTy"& _ 
                "pe FROM OutwardRegister WHERE (ID = @ID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EntryDate", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "EntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutwardNo", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "OutwardNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostMedium", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PostMedium", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostDate", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PostDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocNo", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "DocNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostType", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PostType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Subject", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Subject", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepartmentID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DepartmentID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PersonName", Global.System.Data.SqlDbType.NVarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "PersonName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CityID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CityID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Phone", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Attachment", Global.System.Data.SqlDbType.VarBinary, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Attachment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LetterType", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LetterType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @ID reads the Original version of ID, the same value as @Original_ID. It only drives
            ' the trailing SELECT that re-reads the row after the UPDATE; the WHERE of the UPDATE
            ' uses @Original_ID.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string is read once, on first use. A later change to the setting does
            ' not reach an existing adapter unless Connection is assigned again.
            Me._connection.ConnectionString = My.MySettings.Default.DocXConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' There are nine slots, 0 to 8: 0 all rows, 1 by LetterType, 2 by PostType, 3 by ID, 4
            ' by EntryDate range, 5 by MinistryID, 6 and 7 inserts, and 8 an update. The methods
            ' below reach them by these fixed indexes, so reordering the slots breaks every
            ' caller.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(8) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, EntryDate, OutwardNo, PostMedium, PostDate, DocNo, PostType, Subject, D"& _ 
                "epartmentID, PersonName, Address, CityID, Phone, Attachment, LetterType FROM dbo"& _ 
                ".OutwardRegister"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ID, EntryDate, OutwardNo, PostMedium, PostDate, DocNo, PostType, Subject, D"& _ 
                "epartmentID, PersonName, Address, CityID, Phone, Attachment, LetterType FROM dbo"& _ 
                ".OutwardRegister"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE LetterType=@LetterType"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LetterType", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LetterType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT ID, EntryDate, OutwardNo, PostMedium, PostDate, DocNo, PostType, Subject, D"& _ 
                "epartmentID, PersonName, Address, CityID, Phone, Attachment, LetterType FROM dbo"& _ 
                ".OutwardRegister"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE PostType=@PostType"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostType", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PostType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' OutwardRegister.* returns whatever columns the table has. They reach the typed table
            ' through the column mappings by name, not by position.
            Me._commandCollection(3).CommandText = "SELECT     OutwardRegister.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         OutwardRegister"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHER"& _ 
                "E ID=@ID"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            ' BETWEEN includes both ends. If EntryDate carries a time of day, an EndDate at
            ' midnight leaves out entries made later on that day; an EndDate of 00:00 excludes an
            ' entry stamped 14:30 on the same date.
            Me._commandCollection(4).CommandText = "SELECT ID, EntryDate, OutwardNo, PostMedium, PostDate, DocNo, PostType, Subject, D"& _ 
                "epartmentID, PersonName, Address, CityID, Phone, Attachment, LetterType FROM dbo"& _ 
                ".OutwardRegister"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (EntryDate BETWEEN CONVERT(DATETIME, @StartDate, 102) AND CONVERT"& _ 
                "(DATETIME, @EndDate, 102))"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            ' SmallDateTime keeps whole minutes. A value with 30 seconds or more rounds up to the
            ' next minute and one with less rounds down. A Date outside the SmallDateTime range
            ' raises an error when the command runs.
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDate", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "EntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndDate", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "EntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            ' The inner join keeps only entries whose DepartmentID matches an Office row. An entry
            ' with a null or unmatched DepartmentID never appears, whatever MinistryID is passed.
            Me._commandCollection(5).CommandText = "SELECT     Office.MinistryID, OutwardRegister.ID, OutwardRegister.EntryDate, O"& _ 
                "utwardRegister.OutwardNo, OutwardRegister.PostMedium, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      OutwardReg"& _ 
                "ister.PostDate, OutwardRegister.DocNo, OutwardRegister.PostType, OutwardRegister."& _ 
                "Subject, OutwardRegister.DepartmentID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      OutwardRegister.PersonName, Outward"& _ 
                "Register.Address, OutwardRegister.CityID, OutwardRegister.Phone, OutwardRegister."& _ 
                "Attachment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      OutwardRegister.LetterType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Office INNER "& _ 
                "JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      OutwardRegister ON Office.ID = OutwardRegister.Department"& _ 
                "ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Office.MinistryID = @MinistryID)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinistryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MinistryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            ' The column list leaves out DepartmentID. A row added through this command gets
            ' whatever the table supplies for an omitted column, and the trailing SELECT returns
            ' that value.
            Me._commandCollection(6).CommandText = "INSERT INTO OutwardRegister"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (EntryDate, OutwardNo, PostMedium,"& _ 
                " PostDate, DocNo, PostType, Subject, PersonName, Address, CityID, Phone, Attachm"& _ 
                "ent, LetterType)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES     (@EntryDate,@OutwardNo,@PostMedium,@PostDate,@DocNo,@PostT"& _ 
                "ype,@Subject,@PersonName,@Address,@CityID,@Phone,@Attachment,@LetterType); "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, EntryD"& _ 
                "ate, OutwardNo, PostMedium, PostDate, DocNo, PostType, Subject, DepartmentID, Pe"& _ 
                "rs"& _ 
                "onName, Address, CityID, Phone, Attachment, LetterType FROM OutwardRegister WHER"& _ 
                "E (ID = SCOPE_IDENTITY())"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EntryDate", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "EntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutwardNo", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "OutwardNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostMedium", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PostMedium", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostDate", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PostDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocNo", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "DocNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostType", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PostType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Subject", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Subject", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PersonName", Global.System.Data.SqlDbType.NVarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "PersonName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CityID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CityID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Phone", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Attachment", Global.System.Data.SqlDbType.VarBinary, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Attachment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LetterType", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LetterType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "INSERT INTO [dbo].[OutwardRegister] ([EntryDate], [OutwardNo], [PostMedium], [Pos"& _ 
                "tDate], [DocNo], [PostType], [Subject], [DepartmentID], [PersonName], [Address]"& _ 
                ", [CityID], [Phone], [Attachment], [LetterType]) VALUES (@EntryDate, @OutwardNo,"& _ 
                " @PostMedium, @PostDate, @DocNo, @PostType, @Subject, @DepartmentID, @PersonName"& _ 
                ", @Address, @CityID, @Phone, @Attachment, @LetterType);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, EntryDate, OutwardNo, Po"& _ 
                "stMedium, PostDate, DocNo, PostType, Subject, DepartmentID, PersonName, Address,"& _ 
                " CityID, Phone, Attachment, LetterType FROM OutwardRegister WHERE (ID = SCOPE_ID"& _ 
                "ENTITY())"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EntryDate", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "EntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutwardNo", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "OutwardNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostMedium", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PostMedium", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostDate", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PostDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocNo", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "DocNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostType", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PostType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Subject", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Subject", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepartmentID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DepartmentID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PersonName", Global.System.Data.SqlDbType.NVarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "PersonName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CityID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CityID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Phone", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Attachment", Global.System.Data.SqlDbType.VarBinary, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Attachment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LetterType", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LetterType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            ' DepartmentID is not in the SET list, so a row changed through this command keeps the
            ' department it already had.
            Me._commandCollection(8).CommandText = "UPDATE    OutwardRegister"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              EntryDate = @EntryDate, OutwardNo = @Out"& _ 
                "wardNo, PostMedium = @PostMedium, PostDate = @PostDate, DocNo = @DocNo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   PostType = @PostType, Subject = @Subject, PersonName = @PersonName, Address = @"& _ 
                "Address, CityID = @CityID, Phone = @Phone, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Attachment = @Attachment, LetterType ="& _ 
                " @LetterType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (ID = @Original_ID);  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, EntryDate, OutwardNo, P"& _ 
                "ostMedium, PostDate, DocNo, PostType, Subject, DepartmentID, PersonName, Address,"& _ 
                " CityID, Phone, Attachment, LetterType FROM OutwardRegister WHERE (ID = @ID)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EntryDate", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "EntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutwardNo", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "OutwardNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostMedium", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PostMedium", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostDate", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PostDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocNo", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "DocNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostType", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PostType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Subject", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Subject", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PersonName", Global.System.Data.SqlDbType.NVarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "PersonName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CityID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CityID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Phone", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Attachment", Global.System.Data.SqlDbType.VarBinary, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Attachment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LetterType", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LetterType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DocXDataSet.OutwardRegisterDataTable) As Integer
            ' Adapter.Fill opens the connection if it is closed and closes it again afterwards; an
            ' open connection is left open. The return value is the number of rows the fill added
            ' or refreshed.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DocXDataSet.OutwardRegisterDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A new table is built on every call, so ClearBeforeFill has no effect here.
            Dim dataTable As DocXDataSet.OutwardRegisterDataTable = New DocXDataSet.OutwardRegisterDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As DocXDataSet.OutwardRegisterDataTable, ByVal LetterType As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' The value stays on the shared command until the next call that uses slot 1
            ' overwrites it.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(LetterType,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal LetterType As Integer) As DocXDataSet.OutwardRegisterDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(LetterType,Integer)
            Dim dataTable As DocXDataSet.OutwardRegisterDataTable = New DocXDataSet.OutwardRegisterDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy1(ByVal dataTable As DocXDataSet.OutwardRegisterDataTable, ByVal PostType As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' A null PostType is sent as NULL, and PostType = NULL is never true in SQL. The
            ' result is an empty table, not an unfiltered one.
            If (PostType.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PostType.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy7(ByVal PostType As Global.System.Nullable(Of Integer)) As DocXDataSet.OutwardRegisterDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' The NULL rule of FillBy1 applies here too, so a null PostType returns an empty
            ' table.
            If (PostType.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PostType.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DocXDataSet.OutwardRegisterDataTable = New DocXDataSet.OutwardRegisterDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy2(ByVal dataTable As DocXDataSet.OutwardRegisterDataTable, ByVal ID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            ' An unknown ID fills nothing and returns 0.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy4(ByVal ID As Integer) As DocXDataSet.OutwardRegisterDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ID,Integer)
            Dim dataTable As DocXDataSet.OutwardRegisterDataTable = New DocXDataSet.OutwardRegisterDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy3(ByVal dataTable As DocXDataSet.OutwardRegisterDataTable, ByVal StartDate As Global.System.Nullable(Of Date), ByVal EndDate As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            ' A missing StartDate or EndDate is sent as NULL. BETWEEN against NULL matches no row,
            ' so the fill returns zero rows rather than an open-ended range.
            If (StartDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (EndDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy8(ByVal StartDate As Global.System.Nullable(Of Date), ByVal EndDate As Global.System.Nullable(Of Date)) As DocXDataSet.OutwardRegisterDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            ' The same NULL rule applies as in FillBy3: one missing date gives an empty table.
            If (StartDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (EndDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DocXDataSet.OutwardRegisterDataTable = New DocXDataSet.OutwardRegisterDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByoff(ByVal dataTable As DocXDataSet.OutwardRegisterDataTable, ByVal MinistryID As Integer) As Integer
            ' The rows come from the Office join in slot 5, so only entries tied to an Office of
            ' that ministry are loaded.
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MinistryID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy6(ByVal MinistryID As Integer) As DocXDataSet.OutwardRegisterDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MinistryID,Integer)
            Dim dataTable As DocXDataSet.OutwardRegisterDataTable = New DocXDataSet.OutwardRegisterDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DocXDataSet.OutwardRegisterDataTable) As Integer
            ' Adapter.Update runs InsertCommand, UpdateCommand or DeleteCommand for each row
            ' according to its RowState, and calls AcceptChanges on each row that succeeds. A
            ' command that changes zero rows raises DBConcurrencyException, for instance a delete
            ' of an ID that is already gone.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DocXDataSet) As Integer
            ' Only the OutwardRegister table of the dataset is written; other tables in it are
            ' left untouched.
            Return Me.Adapter.Update(dataSet, "OutwardRegister")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' The single row is wrapped in an array so the same per-row rules apply. The row must
            ' carry the columns the write commands bind to.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ID As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,Integer)
            ' The state is kept so the Finally block closes the connection only if this method
            ' opened it. A connection the caller opened stays open, even when the command throws.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' State is a flag set, so the test uses And to check the Open bit rather than
            ' comparing the whole value.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' Returns 0 when no row has that ID and raises nothing. Unlike this, a deleted row
                ' passed to Update raises DBConcurrencyException when its DELETE hits no row.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal EntryDate As Global.System.Nullable(Of Date), ByVal OutwardNo As String, ByVal PostMedium As Global.System.Nullable(Of Integer), ByVal PostDate As Global.System.Nullable(Of Date), ByVal DocNo As String, ByVal PostType As Global.System.Nullable(Of Integer), ByVal Subject As String, ByVal DepartmentID As Global.System.Nullable(Of Integer), ByVal PersonName As String, ByVal Address As String, ByVal CityID As Integer, ByVal Phone As String, ByVal Attachment() As Byte, ByVal LetterType As Integer) As Integer
            ' Parameters are set by position, in the order they were added in InitAdapter. Adding
            ' or removing one there shifts every index below.
            If (EntryDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(EntryDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' OutwardNo, Subject and PersonName are required. Nothing for any of them throws
            ' ArgumentNullException before the connection is touched, while DocNo, Address, Phone
            ' and Attachment turn Nothing into DBNull. An empty string is not Nothing and is
            ' stored as given.
            If (OutwardNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OutwardNo")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(OutwardNo,String)
            End If
            If (PostMedium.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(PostMedium.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PostDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PostDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DocNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DocNo,String)
            End If
            If (PostType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PostType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Subject Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Subject")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Subject,String)
            End If
            If (DepartmentID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DepartmentID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (PersonName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PersonName")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PersonName,String)
            End If
            If (Address Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Address,String)
            End If
            ' CityID and LetterType are plain Integer, so a value is always sent. A caller with no
            ' value passes 0, which is stored as 0.
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(CityID,Integer)
            If (Phone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Phone,String)
            End If
            ' Nothing stores NULL for the scan. A zero-length array is not Nothing and is stored
            ' as an empty binary value.
            If (Attachment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Attachment,Byte())
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(LetterType,Integer)
            ' This follows the same open-and-restore rule as Delete: only a connection that was
            ' Closed on entry is closed again.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery counts only the rows changed by the INSERT; the trailing SELECT
                ' adds nothing. A successful call returns 1, and the new ID is not returned;
                ' InsertQuery gives the ID.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal EntryDate As Global.System.Nullable(Of Date), ByVal OutwardNo As String, ByVal PostMedium As Global.System.Nullable(Of Integer), ByVal PostDate As Global.System.Nullable(Of Date), ByVal DocNo As String, ByVal PostType As Global.System.Nullable(Of Integer), ByVal Subject As String, ByVal DepartmentID As Global.System.Nullable(Of Integer), ByVal PersonName As String, ByVal Address As String, ByVal CityID As Integer, ByVal Phone As String, ByVal Attachment() As Byte, ByVal LetterType As Integer, ByVal Original_ID As Integer, ByVal ID As Integer) As Integer
            ' UpdateCommand adds Original_ID and ID after LetterType, at 14 and 15. The other
            ' positions match InsertCommand.
            If (EntryDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EntryDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (OutwardNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OutwardNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(OutwardNo,String)
            End If
            If (PostMedium.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(PostMedium.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PostDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PostDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DocNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DocNo,String)
            End If
            If (PostType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PostType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Subject Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Subject")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Subject,String)
            End If
            If (DepartmentID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DepartmentID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (PersonName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PersonName")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PersonName,String)
            End If
            If (Address Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Address,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CityID,Integer)
            If (Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Phone,String)
            End If
            If (Attachment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Attachment,Byte())
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(LetterType,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' The count covers the UPDATE only. A result of 0 means no row has Original_ID,
                ' and no exception is raised. The ID argument only feeds the trailing SELECT,
                ' whose rows ExecuteNonQuery discards.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertPersonal(ByVal EntryDate As Global.System.Nullable(Of Date), ByVal OutwardNo As String, ByVal PostMedium As Global.System.Nullable(Of Integer), ByVal PostDate As Global.System.Nullable(Of Date), ByVal DocNo As String, ByVal PostType As Global.System.Nullable(Of Integer), ByVal Subject As String, ByVal PersonName As String, ByVal Address As String, ByVal CityID As Integer, ByVal Phone As String, ByVal Attachment() As Byte, ByVal LetterType As Integer) As Object
            ' CommandCollection(6) has no DepartmentID parameter, so every position from
            ' PersonName on sits one lower than in Insert and InsertQuery. For example, PersonName
            ' is 7 here but 8 there, and LetterType is 12 here but 13 there. The indexes below
            ' must follow the order of the Parameters.Add calls for slot 6 in
            ' InitCommandCollection.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
            If (EntryDate.HasValue = true) Then
                command.Parameters(0).Value = CType(EntryDate.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' The same required fields as Insert apply: OutwardNo, Subject and PersonName throw on
            ' Nothing before any database work.
            If (OutwardNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OutwardNo")
            Else
                command.Parameters(1).Value = CType(OutwardNo,String)
            End If
            If (PostMedium.HasValue = true) Then
                command.Parameters(2).Value = CType(PostMedium.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PostDate.HasValue = true) Then
                command.Parameters(3).Value = CType(PostDate.Value,Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DocNo Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(DocNo,String)
            End If
            If (PostType.HasValue = true) Then
                command.Parameters(5).Value = CType(PostType.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Subject Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Subject")
            Else
                command.Parameters(6).Value = CType(Subject,String)
            End If
            If (PersonName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PersonName")
            Else
                command.Parameters(7).Value = CType(PersonName,String)
            End If
            If (Address Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(Address,String)
            End If
            command.Parameters(9).Value = CType(CityID,Integer)
            If (Phone Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(Phone,String)
            End If
            If (Attachment Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(Attachment,Byte())
            End If
            command.Parameters(12).Value = CType(LetterType,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            ' returnValue is read only after the Try completes. If ExecuteScalar throws, the
            ' exception passes on after the Finally closes a connection this method opened.
            Dim returnValue As Object
            Try 
                ' ExecuteScalar returns the first column of the first row. The INSERT yields no
                ' result set, so the value is ID from the trailing SELECT, which is the identity
                ' of the new row.
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' Nothing comes back when the SELECT finds no row or ID is NULL. Callers must test for
            ' Nothing before converting the result to Integer.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertQuery(ByVal EntryDate As Global.System.Nullable(Of Date), ByVal OutwardNo As String, ByVal PostMedium As Global.System.Nullable(Of Integer), ByVal PostDate As Global.System.Nullable(Of Date), ByVal DocNo As String, ByVal PostType As Global.System.Nullable(Of Integer), ByVal Subject As String, ByVal DepartmentID As Global.System.Nullable(Of Integer), ByVal PersonName As String, ByVal Address As String, ByVal CityID As Integer, ByVal Phone As String, ByVal Attachment() As Byte, ByVal LetterType As Integer) As Object
            ' This runs the same INSERT as InsertCommand but through ExecuteScalar, so it returns
            ' the new ID instead of a row count.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(7)
            If (EntryDate.HasValue = true) Then
                command.Parameters(0).Value = CType(EntryDate.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (OutwardNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OutwardNo")
            Else
                command.Parameters(1).Value = CType(OutwardNo,String)
            End If
            If (PostMedium.HasValue = true) Then
                command.Parameters(2).Value = CType(PostMedium.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PostDate.HasValue = true) Then
                command.Parameters(3).Value = CType(PostDate.Value,Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DocNo Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(DocNo,String)
            End If
            If (PostType.HasValue = true) Then
                command.Parameters(5).Value = CType(PostType.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Subject Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Subject")
            Else
                command.Parameters(6).Value = CType(Subject,String)
            End If
            If (DepartmentID.HasValue = true) Then
                command.Parameters(7).Value = CType(DepartmentID.Value,Integer)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (PersonName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PersonName")
            Else
                command.Parameters(8).Value = CType(PersonName,String)
            End If
            If (Address Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(Address,String)
            End If
            command.Parameters(10).Value = CType(CityID,Integer)
            If (Phone Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(Phone,String)
            End If
            If (Attachment Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(Attachment,Byte())
            End If
            command.Parameters(13).Value = CType(LetterType,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' The same Nothing rule as InsertPersonal applies; a non-Nothing result is the new ID,
            ' boxed.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery(ByVal EntryDate As Global.System.Nullable(Of Date), ByVal OutwardNo As String, ByVal PostMedium As Global.System.Nullable(Of Integer), ByVal PostDate As Global.System.Nullable(Of Date), ByVal DocNo As String, ByVal PostType As Global.System.Nullable(Of Integer), ByVal Subject As String, ByVal PersonName As String, ByVal Address As String, ByVal CityID As Integer, ByVal Phone As String, ByVal Attachment() As Byte, ByVal LetterType As Integer, ByVal Original_ID As Integer, ByVal ID As Integer) As Integer
            ' This command has no DepartmentID parameter, so Original_ID sits at 13 and ID at 14
            ' here, against 14 and 15 in Update.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(8)
            If (EntryDate.HasValue = true) Then
                command.Parameters(0).Value = CType(EntryDate.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (OutwardNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OutwardNo")
            Else
                command.Parameters(1).Value = CType(OutwardNo,String)
            End If
            If (PostMedium.HasValue = true) Then
                command.Parameters(2).Value = CType(PostMedium.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PostDate.HasValue = true) Then
                command.Parameters(3).Value = CType(PostDate.Value,Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DocNo Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(DocNo,String)
            End If
            If (PostType.HasValue = true) Then
                command.Parameters(5).Value = CType(PostType.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Subject Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Subject")
            Else
                command.Parameters(6).Value = CType(Subject,String)
            End If
            If (PersonName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PersonName")
            Else
                command.Parameters(7).Value = CType(PersonName,String)
            End If
            If (Address Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(Address,String)
            End If
            command.Parameters(9).Value = CType(CityID,Integer)
            If (Phone Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(Phone,String)
            End If
            If (Attachment Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(Attachment,Byte())
            End If
            command.Parameters(12).Value = CType(LetterType,Integer)
            ' The WHERE uses Original_ID; ID only feeds the trailing SELECT, whose rows are
            ' discarded. A zero result means no row matched Original_ID.
            command.Parameters(13).Value = CType(Original_ID,Integer)
            command.Parameters(14).Value = CType(ID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            ' If ExecuteNonQuery throws, the exception passes on after the Finally has closed a
            ' connection this method opened.
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
