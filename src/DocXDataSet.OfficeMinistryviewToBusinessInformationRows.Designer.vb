Partial Public Class DocXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InwardRegisterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Attachment() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableInwardRegister.AttachmentColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Attachment' in table 'InwardRegister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInwardRegister.AttachmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LetterType() As Integer
            Get
                Return CType(Me(Me.tableInwardRegister.LetterTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableInwardRegister.LetterTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OfficeRow() As OfficeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_InwardRegister_Office")),OfficeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_InwardRegister_Office"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostTypeRow() As PostTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_InwardRegister_PostType")),PostTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_InwardRegister_PostType"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityRow() As CityRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_InwardRegister_City1")),CityRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_InwardRegister_City1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntryDateNull() As Boolean
            Return Me.IsNull(Me.tableInwardRegister.EntryDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntryDateNull()
            Me(Me.tableInwardRegister.EntryDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostMediumNull() As Boolean
            Return Me.IsNull(Me.tableInwardRegister.PostMediumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostMediumNull()
            Me(Me.tableInwardRegister.PostMediumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostDateNull() As Boolean
            Return Me.IsNull(Me.tableInwardRegister.PostDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostDateNull()
            Me(Me.tableInwardRegister.PostDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostTypeNull() As Boolean
            Return Me.IsNull(Me.tableInwardRegister.PostTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostTypeNull()
            Me(Me.tableInwardRegister.PostTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentIDNull() As Boolean
            Return Me.IsNull(Me.tableInwardRegister.DepartmentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentIDNull()
            Me(Me.tableInwardRegister.DepartmentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableInwardRegister.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableInwardRegister.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableInwardRegister.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableInwardRegister.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAttachmentNull() As Boolean
            Return Me.IsNull(Me.tableInwardRegister.AttachmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAttachmentNull()
            Me(Me.tableInwardRegister.AttachmentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OfficeMinistryviewRow
        Inherits Global.System.Data.DataRow
        
        Private tableOfficeMinistryview As OfficeMinistryviewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOfficeMinistryview = CType(Me.Table,OfficeMinistryviewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableOfficeMinistryview.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableOfficeMinistryview.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1() As Integer
            Get
                Return CType(Me(Me.tableOfficeMinistryview.Expr1Column),Integer)
            End Get
            Set
                Me(Me.tableOfficeMinistryview.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableOfficeMinistryview.NameColumn),String)
            End Get
            Set
                Me(Me.tableOfficeMinistryview.NameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CountryRow
        Inherits Global.System.Data.DataRow
        
        Private tableCountry As CountryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCountry = CType(Me.Table,CountryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryID() As Integer
            Get
                Return CType(Me(Me.tableCountry.CountryIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCountry.CountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableCountry.NameColumn),String)
            End Get
            Set
                Me(Me.tableCountry.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableCountry.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCountry.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableCountry.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableCountry.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetStatesRows() As StatesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_States_Country")),StatesRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatesRow
        Inherits Global.System.Data.DataRow
        
        Private tableStates As StatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStates = CType(Me.Table,StatesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateID() As Integer
            Get
                Return CType(Me(Me.tableStates.StateIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStates.StateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryID() As Integer
            Get
                Return CType(Me(Me.tableStates.CountryIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStates.CountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatName() As String
            Get
                Return CType(Me(Me.tableStates.StatNameColumn),String)
            End Get
            Set
                Me(Me.tableStates.StatNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableStates.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'States' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStates.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryRow() As CountryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_States_Country")),CountryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_States_Country"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableStates.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableStates.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCityRows() As CityRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_City_States")),CityRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CityRow
        Inherits Global.System.Data.DataRow
        
        Private tableCity As CityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCity = CType(Me.Table,CityDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCity.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCity.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateID() As Integer
            Get
                Return CType(Me(Me.tableCity.StateIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCity.StateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableCity.NameColumn),String)
            End Get
            Set
                Me(Me.tableCity.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableCity.PINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIN' in table 'City' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCity.PINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableCity.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'City' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCity.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatesRow() As StatesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_City_States")),StatesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_City_States"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPINNull() As Boolean
            Return Me.IsNull(Me.tableCity.PINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPINNull()
            Me(Me.tableCity.PINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableCity.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableCity.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOfficeRows() As OfficeRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Office_City")),OfficeRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOutwardRegisterRows() As OutwardRegisterRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_OutwardRegister_City")),OutwardRegisterRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetInwardRegisterRows() As InwardRegisterRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_InwardRegister_City1")),InwardRegisterRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StateRow
        Inherits Global.System.Data.DataRow
        
        Private tableState As StateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableState = CType(Me.Table,StateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableState.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableState.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableState.NameColumn),String)
            End Get
            Set
                Me(Me.tableState.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableState.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'State' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableState.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableState.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableState.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDistrictRows() As DistrictRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_District_State")),DistrictRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DistrictRow
        Inherits Global.System.Data.DataRow
        
        Private tableDistrict As DistrictDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDistrict = CType(Me.Table,DistrictDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDistrict.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDistrict.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateID() As Integer
            Get
                Return CType(Me(Me.tableDistrict.StateIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDistrict.StateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableDistrict.NameColumn),String)
            End Get
            Set
                Me(Me.tableDistrict.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableDistrict.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'District' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistrict.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateRow() As StateRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_District_State")),StateRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_District_State"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableDistrict.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableDistrict.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTahsilRows() As TahsilRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Tahsil_District")),TahsilRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TahsilRow
        Inherits Global.System.Data.DataRow
        
        Private tableTahsil As TahsilDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTahsil = CType(Me.Table,TahsilDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTahsil.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTahsil.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DistID() As Integer
            Get
                Return CType(Me(Me.tableTahsil.DistIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTahsil.DistIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableTahsil.NameColumn),String)
            End Get
            Set
                Me(Me.tableTahsil.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableTahsil.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Tahsil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTahsil.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DistrictRow() As DistrictRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Tahsil_District")),DistrictRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Tahsil_District"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableTahsil.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableTahsil.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class locationRow
        Inherits Global.System.Data.DataRow
        
        Private tablelocation As locationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelocation = CType(Me.Table,locationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablelocation.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablelocation.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateID() As Integer
            Get
                Return CType(Me(Me.tablelocation.StateIDColumn),Integer)
            End Get
            Set
                Me(Me.tablelocation.StateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryID() As Integer
            Get
                Return CType(Me(Me.tablelocation.CountryIDColumn),Integer)
            End Get
            Set
                Me(Me.tablelocation.CountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PIN() As String
            Get
                Try 
                    Return CType(Me(Me.tablelocation.PINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIN' in table 'location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelocation.PINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPINNull() As Boolean
            Return Me.IsNull(Me.tablelocation.PINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPINNull()
            Me(Me.tablelocation.PINColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SettingARow
        Inherits Global.System.Data.DataRow
        
        Private tableSettingA As SettingADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSettingA = CType(Me.Table,SettingADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSettingA.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSettingA.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryID() As Integer
            Get
                Return CType(Me(Me.tableSettingA.CountryIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSettingA.CountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateID() As Integer
            Get
                Return CType(Me(Me.tableSettingA.StateIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSettingA.StateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityID() As Integer
            Get
                Return CType(Me(Me.tableSettingA.CityIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSettingA.CityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinistryID() As Integer
            Get
                Return CType(Me(Me.tableSettingA.MinistryIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSettingA.MinistryIDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BusinessInformationRow
        Inherits Global.System.Data.DataRow
        
        Private tableBusinessInformation As BusinessInformationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBusinessInformation = CType(Me.Table,BusinessInformationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessID() As Integer
            Get
                Return CType(Me(Me.tableBusinessInformation.BusinessIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBusinessInformation.BusinessIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessName() As String
            Get
                Return CType(Me(Me.tableBusinessInformation.BusinessNameColumn),String)
            End Get
            Set
                Me(Me.tableBusinessInformation.BusinessNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
