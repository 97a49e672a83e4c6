Partial Public Class DocXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ContactsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZipCNull()
            Me(Me.tableContacts.ZipCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableContacts.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNull()
            Me(Me.tableContacts.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAddNull() As Boolean
            Return Me.IsNull(Me.tableContacts.CAddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAddNull()
            Me(Me.tableContacts.CAddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPphoneNull() As Boolean
            Return Me.IsNull(Me.tableContacts.CPphoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPphoneNull()
            Me(Me.tableContacts.CPphoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAphoneNull() As Boolean
            Return Me.IsNull(Me.tableContacts.CAphoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAphoneNull()
            Me(Me.tableContacts.CAphoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCWebNull() As Boolean
            Return Me.IsNull(Me.tableContacts.CWebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCWebNull()
            Me(Me.tableContacts.CWebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCMailNull() As Boolean
            Return Me.IsNull(Me.tableContacts.CMailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCMailNull()
            Me(Me.tableContacts.CMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableContacts.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableContacts.NoteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EnquiryRow
        Inherits Global.System.Data.DataRow
        
        Private tableEnquiry As EnquiryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEnquiry = CType(Me.Table,EnquiryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EID() As Integer
            Get
                Return CType(Me(Me.tableEnquiry.EIDColumn),Integer)
            End Get
            Set
                Me(Me.tableEnquiry.EIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edate() As Date
            Get
                Return CType(Me(Me.tableEnquiry.EdateColumn),Date)
            End Get
            Set
                Me(Me.tableEnquiry.EdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time() As String
            Get
                Return CType(Me(Me.tableEnquiry.TimeColumn),String)
            End Get
            Set
                Me(Me.tableEnquiry.TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ename() As String
            Get
                Return CType(Me(Me.tableEnquiry.EnameColumn),String)
            End Get
            Set
                Me(Me.tableEnquiry.EnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subject() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnquiry.SubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subject' in table 'Enquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnquiry.SubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnquiry.ContactNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactNo' in table 'Enquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnquiry.ContactNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubjectNull() As Boolean
            Return Me.IsNull(Me.tableEnquiry.SubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubjectNull()
            Me(Me.tableEnquiry.SubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNoNull() As Boolean
            Return Me.IsNull(Me.tableEnquiry.ContactNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNoNull()
            Me(Me.tableEnquiry.ContactNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class visitbookRow
        Inherits Global.System.Data.DataRow
        
        Private tablevisitbook As visitbookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevisitbook = CType(Me.Table,visitbookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As Integer
            Get
                Return CType(Me(Me.tablevisitbook.VIDColumn),Integer)
            End Get
            Set
                Me(Me.tablevisitbook.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pnum() As String
            Get
                Return CType(Me(Me.tablevisitbook.PnumColumn),String)
            End Get
            Set
                Me(Me.tablevisitbook.PnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OfficerName() As String
            Get
                Return CType(Me(Me.tablevisitbook.OfficerNameColumn),String)
            End Get
            Set
                Me(Me.tablevisitbook.OfficerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Post() As String
            Get
                Return CType(Me(Me.tablevisitbook.PostColumn),String)
            End Get
            Set
                Me(Me.tablevisitbook.PostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edate() As Date
            Get
                Return CType(Me(Me.tablevisitbook.EdateColumn),Date)
            End Get
            Set
                Me(Me.tablevisitbook.EdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property info() As String
            Get
                Try 
                    Return CType(Me(Me.tablevisitbook.infoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'info' in table 'visitbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevisitbook.infoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property attachment() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablevisitbook.attachmentColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'attachment' in table 'visitbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevisitbook.attachmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinfoNull() As Boolean
            Return Me.IsNull(Me.tablevisitbook.infoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinfoNull()
            Me(Me.tablevisitbook.infoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsattachmentNull() As Boolean
            Return Me.IsNull(Me.tablevisitbook.attachmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetattachmentNull()
            Me(Me.tablevisitbook.attachmentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LoginRow
        Inherits Global.System.Data.DataRow
        
        Private tableLogin As LoginDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLogin = CType(Me.Table,LoginDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LID() As Integer
            Get
                Return CType(Me(Me.tableLogin.LIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLogin.LIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Return CType(Me(Me.tableLogin.UserNameColumn),String)
            End Get
            Set
                Me(Me.tableLogin.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Return CType(Me(Me.tableLogin.PasswordColumn),String)
            End Get
            Set
                Me(Me.tableLogin.PasswordColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InwardReportviewRow
        Inherits Global.System.Data.DataRow
        
        Private tableInwardReportview As InwardReportviewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInwardReportview = CType(Me.Table,InwardReportviewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableInwardReportview.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableInwardReportview.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInwardReportview.EntryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntryDate' in table 'InwardReportview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInwardReportview.EntryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InwardNo() As String
            Get
                Return CType(Me(Me.tableInwardReportview.InwardNoColumn),String)
            End Get
            Set
                Me(Me.tableInwardReportview.InwardNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subject() As String
            Get
                Return CType(Me(Me.tableInwardReportview.SubjectColumn),String)
            End Get
            Set
                Me(Me.tableInwardReportview.SubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepartmentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInwardReportview.DepartmentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmentID' in table 'InwardReportview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInwardReportview.DepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPName() As String
            Get
                Try 
                    Return CType(Me(Me.tableInwardReportview.OPNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPName' in table 'InwardReportview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInwardReportview.OPNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableInwardReportview.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'InwardReportview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInwardReportview.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntryDateNull() As Boolean
            Return Me.IsNull(Me.tableInwardReportview.EntryDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntryDateNull()
            Me(Me.tableInwardReportview.EntryDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentIDNull() As Boolean
            Return Me.IsNull(Me.tableInwardReportview.DepartmentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentIDNull()
            Me(Me.tableInwardReportview.DepartmentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPNameNull() As Boolean
            Return Me.IsNull(Me.tableInwardReportview.OPNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPNameNull()
            Me(Me.tableInwardReportview.OPNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableInwardReportview.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableInwardReportview.NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OutwardReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableOutwardReport As OutwardReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOutwardReport = CType(Me.Table,OutwardReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableOutwardReport.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableOutwardReport.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOutwardReport.EntryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntryDate' in table 'OutwardReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOutwardReport.EntryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutwardNo() As String
            Get
                Return CType(Me(Me.tableOutwardReport.OutwardNoColumn),String)
            End Get
            Set
                Me(Me.tableOutwardReport.OutwardNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepartmentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOutwardReport.DepartmentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmentID' in table 'OutwardReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOutwardReport.DepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableOutwardReport.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'OutwardReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOutwardReport.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subject() As String
            Get
                Return CType(Me(Me.tableOutwardReport.SubjectColumn),String)
            End Get
            Set
                Me(Me.tableOutwardReport.SubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOutwardReport.OPNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPName' in table 'OutwardReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOutwardReport.OPNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntryDateNull() As Boolean
            Return Me.IsNull(Me.tableOutwardReport.EntryDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntryDateNull()
            Me(Me.tableOutwardReport.EntryDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentIDNull() As Boolean
            Return Me.IsNull(Me.tableOutwardReport.DepartmentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentIDNull()
            Me(Me.tableOutwardReport.DepartmentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableOutwardReport.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableOutwardReport.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPNameNull() As Boolean
            Return Me.IsNull(Me.tableOutwardReport.OPNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPNameNull()
            Me(Me.tableOutwardReport.OPNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class InwardRegisterRow
        Inherits Global.System.Data.DataRow
        
        Private tableInwardRegister As InwardRegisterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInwardRegister = CType(Me.Table,InwardRegisterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableInwardRegister.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableInwardRegister.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInwardRegister.EntryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntryDate' in table 'InwardRegister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInwardRegister.EntryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InwardNo() As String
            Get
                Return CType(Me(Me.tableInwardRegister.InwardNoColumn),String)
            End Get
            Set
                Me(Me.tableInwardRegister.InwardNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostMedium() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInwardRegister.PostMediumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostMedium' in table 'InwardRegister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInwardRegister.PostMediumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInwardRegister.PostDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostDate' in table 'InwardRegister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInwardRegister.PostDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInwardRegister.PostTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostType' in table 'InwardRegister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInwardRegister.PostTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subject() As String
            Get
                Return CType(Me(Me.tableInwardRegister.SubjectColumn),String)
            End Get
            Set
                Me(Me.tableInwardRegister.SubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutwardNo() As String
            Get
                Return CType(Me(Me.tableInwardRegister.OutwardNoColumn),String)
            End Get
            Set
                Me(Me.tableInwardRegister.OutwardNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepartmentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInwardRegister.DepartmentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmentID' in table 'InwardRegister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInwardRegister.DepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PersonName() As String
            Get
                Return CType(Me(Me.tableInwardRegister.PersonNameColumn),String)
            End Get
            Set
                Me(Me.tableInwardRegister.PersonNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableInwardRegister.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'InwardRegister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInwardRegister.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityID() As Integer
            Get
                Return CType(Me(Me.tableInwardRegister.CityIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInwardRegister.CityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableInwardRegister.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'InwardRegister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInwardRegister.PhoneColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
