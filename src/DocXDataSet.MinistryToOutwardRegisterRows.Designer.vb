Option Strict Off
Option Explicit On

Partial Public Class DocXDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class BusinessInformationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnBusinessID = New Global.System.Data.DataColumn("BusinessID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessID)
            Me.columnBusinessName = New Global.System.Data.DataColumn("BusinessName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessName)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnPIN = New Global.System.Data.DataColumn("PIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIN)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnEmailID = New Global.System.Data.DataColumn("EmailID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailID)
            Me.columnWeb = New Global.System.Data.DataColumn("Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            Me.columnRegNo = New Global.System.Data.DataColumn("RegNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegNo)
            Me.columnRegDate = New Global.System.Data.DataColumn("RegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegDate)
            Me.columnRegOffice = New Global.System.Data.DataColumn("RegOffice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegOffice)
            Me.columnPANTAN = New Global.System.Data.DataColumn("PANTAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPANTAN)
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnBusinessStartDate = New Global.System.Data.DataColumn("BusinessStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessStartDate)
            Me.columnLastModifiedDate = New Global.System.Data.DataColumn("LastModifiedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastModifiedDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBusinessID}, True))
            Me.columnBusinessID.AutoIncrement = True
            Me.columnBusinessID.AllowDBNull = False
            Me.columnBusinessID.ReadOnly = True
            Me.columnBusinessID.Unique = True
            Me.columnBusinessName.AllowDBNull = False
            Me.columnBusinessName.MaxLength = 250
            Me.columnAddress.MaxLength = 2147483647
            Me.columnCity.MaxLength = 250
            Me.columnPIN.MaxLength = 50
            Me.columnState.MaxLength = 250
            Me.columnCountry.MaxLength = 250
            Me.columnPhone.MaxLength = 50
            Me.columnEmailID.MaxLength = 250
            Me.columnWeb.MaxLength = 250
            Me.columnRegNo.MaxLength = 250
            Me.columnRegOffice.MaxLength = 250
            Me.columnPANTAN.MaxLength = 250
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewBusinessInformationRow() As BusinessInformationRow
            Return CType(Me.NewRow, BusinessInformationRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BusinessInformationRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BusinessInformationRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BusinessInformationRowChanged(Me, New BusinessInformationRowChangeEvent(CType(e.Row, BusinessInformationRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BusinessInformationRowChanging(Me, New BusinessInformationRowChangeEvent(CType(e.Row, BusinessInformationRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BusinessInformationRowDeleted(Me, New BusinessInformationRowChangeEvent(CType(e.Row, BusinessInformationRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BusinessInformationRowDeleting(Me, New BusinessInformationRowChangeEvent(CType(e.Row, BusinessInformationRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveBusinessInformationRow(ByVal row As BusinessInformationRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DocXDataSet = New DocXDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BusinessInformationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MinistryRow
        Inherits Global.System.Data.DataRow

        Private tableMinistry As MinistryDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMinistry = CType(Me.Table, MinistryDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableMinistry.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableMinistry.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableMinistry.NameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableMinistry.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableMinistry.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Ministry' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMinistry.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMinistry.DescriptionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescriptionNull()
            Me(Me.tableMinistry.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetOfficeRows() As OfficeRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Ministry_Office")), OfficeRow())
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class OfficeRow
        Inherits Global.System.Data.DataRow

        Private tableOffice As OfficeDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOffice = CType(Me.Table, OfficeDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableOffice.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOffice.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MinistryID() As Integer
            Get
                Return CType(Me(Me.tableOffice.MinistryIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOffice.MinistryIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableOffice.NameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Address() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.AddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'Office' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.AddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CityID() As Integer
            Get
                Return CType(Me(Me.tableOffice.CityIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOffice.CityIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Officer() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.OfficerColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Officer' in table 'Office' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.OfficerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Email() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.EmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Office' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.EmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Web() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.WebColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Web' in table 'Office' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.WebColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Phone() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.PhoneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'Office' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.PhoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MinistryRow() As MinistryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Ministry_Office")), MinistryRow)
            End Get
            Set(ByVal value As MinistryRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("Ministry_Office"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CityRow() As CityRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Office_City")), CityRow)
            End Get
            Set(ByVal value As CityRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Office_City"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableOffice.AddressColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddressNull()
            Me(Me.tableOffice.AddressColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOfficerNull() As Boolean
            Return Me.IsNull(Me.tableOffice.OfficerColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOfficerNull()
            Me(Me.tableOffice.OfficerColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableOffice.EmailColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmailNull()
            Me(Me.tableOffice.EmailColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsWebNull() As Boolean
            Return Me.IsNull(Me.tableOffice.WebColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetWebNull()
            Me(Me.tableOffice.WebColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableOffice.PhoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPhoneNull()
            Me(Me.tableOffice.PhoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetOutwardRegisterRows() As OutwardRegisterRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_OutwardRegister_Office")), OutwardRegisterRow())
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetInwardRegisterRows() As InwardRegisterRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_InwardRegister_Office")), InwardRegisterRow())
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class PostMediumRow
        Inherits Global.System.Data.DataRow

        Private tablePostMedium As PostMediumDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePostMedium = CType(Me.Table, PostMediumDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablePostMedium.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePostMedium.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PostMedium() As String
            Get
                Return CType(Me(Me.tablePostMedium.PostMediumColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePostMedium.PostMediumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tablePostMedium.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'PostMedium' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePostMedium.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablePostMedium.DescriptionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescriptionNull()
            Me(Me.tablePostMedium.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class PostTypeRow
        Inherits Global.System.Data.DataRow

        Private tablePostType As PostTypeDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePostType = CType(Me.Table, PostTypeDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablePostType.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePostType.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PostType() As String
            Get
                Return CType(Me(Me.tablePostType.PostTypeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePostType.PostTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tablePostType.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'PostType' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePostType.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablePostType.DescriptionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescriptionNull()
            Me(Me.tablePostType.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetInwardRegisterRows() As InwardRegisterRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_InwardRegister_PostType")), InwardRegisterRow())
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class OutwardRegisterRow
        Inherits Global.System.Data.DataRow

        Private tableOutwardRegister As OutwardRegisterDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOutwardRegister = CType(Me.Table, OutwardRegisterDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableOutwardRegister.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOutwardRegister.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EntryDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableOutwardRegister.EntryDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntryDate' in table 'OutwardRegister' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableOutwardRegister.EntryDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OutwardNo() As String
            Get
                Return CType(Me(Me.tableOutwardRegister.OutwardNoColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableOutwardRegister.OutwardNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PostMedium() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOutwardRegister.PostMediumColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostMedium' in table 'OutwardRegister' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOutwardRegister.PostMediumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PostDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableOutwardRegister.PostDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostDate' in table 'OutwardRegister' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableOutwardRegister.PostDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DocNo() As String
            Get
                Try
                    Return CType(Me(Me.tableOutwardRegister.DocNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocNo' in table 'OutwardRegister' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOutwardRegister.DocNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PostType() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOutwardRegister.PostTypeColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostType' in table 'OutwardRegister' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOutwardRegister.PostTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Subject() As String
            Get
                Return CType(Me(Me.tableOutwardRegister.SubjectColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableOutwardRegister.SubjectColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DepartmentID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOutwardRegister.DepartmentIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmentID' in table 'OutwardRegister' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOutwardRegister.DepartmentIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PersonName() As String
            Get
                Return CType(Me(Me.tableOutwardRegister.PersonNameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableOutwardRegister.PersonNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Address() As String
            Get
                Try
                    Return CType(Me(Me.tableOutwardRegister.AddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'OutwardRegister' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOutwardRegister.AddressColumn) = value
            End Set
        End Property
    End Class

End Class
