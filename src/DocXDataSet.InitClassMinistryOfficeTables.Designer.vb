Option Strict Off
Option Explicit On

Partial Public Class DocXDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DocXDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DocXDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMinistry = New MinistryDataTable()
        Me.Tables.Add(Me.tableMinistry)
        Me.tableOffice = New OfficeDataTable()
        Me.Tables.Add(Me.tableOffice)
        Me.tablePostMedium = New PostMediumDataTable()
        Me.Tables.Add(Me.tablePostMedium)
        Me.tablePostType = New PostTypeDataTable()
        Me.Tables.Add(Me.tablePostType)
        Me.tableOutwardRegister = New OutwardRegisterDataTable()
        Me.Tables.Add(Me.tableOutwardRegister)
        Me.tableHeadGroup = New HeadGroupDataTable()
        Me.Tables.Add(Me.tableHeadGroup)
        Me.tableContacts = New ContactsDataTable()
        Me.Tables.Add(Me.tableContacts)
        Me.tableEnquiry = New EnquiryDataTable()
        Me.Tables.Add(Me.tableEnquiry)
        Me.tablevisitbook = New visitbookDataTable()
        Me.Tables.Add(Me.tablevisitbook)
        Me.tableLogin = New LoginDataTable()
        Me.Tables.Add(Me.tableLogin)
        Me.tableInwardReportview = New InwardReportviewDataTable()
        Me.Tables.Add(Me.tableInwardReportview)
        Me.tableOutwardReport = New OutwardReportDataTable()
        Me.Tables.Add(Me.tableOutwardReport)
        Me.tableInwardRegister = New InwardRegisterDataTable()
        Me.Tables.Add(Me.tableInwardRegister)
        Me.tableOfficeMinistryview = New OfficeMinistryviewDataTable()
        Me.Tables.Add(Me.tableOfficeMinistryview)
        Me.tableCountry = New CountryDataTable()
        Me.Tables.Add(Me.tableCountry)
        Me.tableStates = New StatesDataTable()
        Me.Tables.Add(Me.tableStates)
        Me.tableCity = New CityDataTable()
        Me.Tables.Add(Me.tableCity)
        Me.tableState = New StateDataTable()
        Me.Tables.Add(Me.tableState)
        Me.tableDistrict = New DistrictDataTable()
        Me.Tables.Add(Me.tableDistrict)
        Me.tableTahsil = New TahsilDataTable()
        Me.Tables.Add(Me.tableTahsil)
        Me.tablelocation = New locationDataTable()
        Me.Tables.Add(Me.tablelocation)
        Me.tableSettingA = New SettingADataTable()
        Me.Tables.Add(Me.tableSettingA)
        Me.tableBusinessInformation = New BusinessInformationDataTable()
        Me.Tables.Add(Me.tableBusinessInformation)
        Me.relationMinistry_Office = New Global.System.Data.DataRelation("Ministry_Office", New Global.System.Data.DataColumn() {Me.tableMinistry.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOffice.MinistryIDColumn}, false)
        Me.Relations.Add(Me.relationMinistry_Office)
        Me.relationFK_OutwardRegister_Office = New Global.System.Data.DataRelation("FK_OutwardRegister_Office", New Global.System.Data.DataColumn() {Me.tableOffice.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOutwardRegister.DepartmentIDColumn}, false)
        Me.Relations.Add(Me.relationFK_OutwardRegister_Office)
        Me.relationFK_Contacts_HeadGroup = New Global.System.Data.DataRelation("FK_Contacts_HeadGroup", New Global.System.Data.DataColumn() {Me.tableHeadGroup.HIDColumn}, New Global.System.Data.DataColumn() {Me.tableContacts.HIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Contacts_HeadGroup)
        Me.relationFK_InwardRegister_Office = New Global.System.Data.DataRelation("FK_InwardRegister_Office", New Global.System.Data.DataColumn() {Me.tableOffice.IDColumn}, New Global.System.Data.DataColumn() {Me.tableInwardRegister.DepartmentIDColumn}, false)
        Me.Relations.Add(Me.relationFK_InwardRegister_Office)
        Me.relationFK_InwardRegister_PostType = New Global.System.Data.DataRelation("FK_InwardRegister_PostType", New Global.System.Data.DataColumn() {Me.tablePostType.IDColumn}, New Global.System.Data.DataColumn() {Me.tableInwardRegister.PostTypeColumn}, false)
        Me.Relations.Add(Me.relationFK_InwardRegister_PostType)
        Me.relationFK_States_Country = New Global.System.Data.DataRelation("FK_States_Country", New Global.System.Data.DataColumn() {Me.tableCountry.CountryIDColumn}, New Global.System.Data.DataColumn() {Me.tableStates.CountryIDColumn}, false)
        Me.Relations.Add(Me.relationFK_States_Country)
        Me.relationFK_Office_City = New Global.System.Data.DataRelation("FK_Office_City", New Global.System.Data.DataColumn() {Me.tableCity.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOffice.CityIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Office_City)
        Me.relationFK_OutwardRegister_City = New Global.System.Data.DataRelation("FK_OutwardRegister_City", New Global.System.Data.DataColumn() {Me.tableCity.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOutwardRegister.CityIDColumn}, false)
        Me.Relations.Add(Me.relationFK_OutwardRegister_City)
        Me.relationFK_InwardRegister_City1 = New Global.System.Data.DataRelation("FK_InwardRegister_City1", New Global.System.Data.DataColumn() {Me.tableCity.IDColumn}, New Global.System.Data.DataColumn() {Me.tableInwardRegister.CityIDColumn}, false)
        Me.Relations.Add(Me.relationFK_InwardRegister_City1)
        Me.relationFK_City_States = New Global.System.Data.DataRelation("FK_City_States", New Global.System.Data.DataColumn() {Me.tableStates.StateIDColumn}, New Global.System.Data.DataColumn() {Me.tableCity.StateIDColumn}, false)
        Me.Relations.Add(Me.relationFK_City_States)
        Me.relationFK_District_State = New Global.System.Data.DataRelation("FK_District_State", New Global.System.Data.DataColumn() {Me.tableState.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDistrict.StateIDColumn}, false)
        Me.Relations.Add(Me.relationFK_District_State)
        Me.relationFK_Tahsil_District = New Global.System.Data.DataRelation("FK_Tahsil_District", New Global.System.Data.DataColumn() {Me.tableDistrict.IDColumn}, New Global.System.Data.DataColumn() {Me.tableTahsil.DistIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Tahsil_District)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMinistry() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOffice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePostMedium() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePostType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOutwardRegister() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeHeadGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContacts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEnquiry() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializevisitbook() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLogin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInwardReportview() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOutwardReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInwardRegister() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOfficeMinistryview() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCountry() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeState() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDistrict() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTahsil() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializelocation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSettingA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBusinessInformation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DocXDataSet = New DocXDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function

    Public Function GenerateID(ByVal TblName As String, ByVal IDColumn As String) As Integer
        Try
            Return Tables("" & TblName & "").Compute("MAX(" & IDColumn & ")", Nothing) + 1
        Catch ex As Exception
            Return 1
        End Try
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MinistryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ministry"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MinistryRow
            Get
                Return CType(Me.Rows(index),MinistryRow)
            End Get
        End Property
        
        Public Event MinistryRowChanging As MinistryRowChangeEventHandler
        
        Public Event MinistryRowChanged As MinistryRowChangeEventHandler
        
        Public Event MinistryRowDeleting As MinistryRowChangeEventHandler
        
        Public Event MinistryRowDeleted As MinistryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMinistryRow(ByVal row As MinistryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMinistryRow(ByVal Name As String, ByVal Description As String) As MinistryRow
            Dim rowMinistryRow As MinistryRow = CType(Me.NewRow,MinistryRow)
            rowMinistryRow.ItemArray = New Object() {Nothing, Name, Description}
            Me.Rows.Add(rowMinistryRow)
            Return rowMinistryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As MinistryRow
            Return CType(Me.Rows.Find(New Object() {ID}),MinistryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MinistryDataTable = CType(MyBase.Clone,MinistryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MinistryDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnName = Me.Columns("Name")
            Me.columnDescription = Me.Columns("Description")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 250
            Me.columnDescription.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMinistryRow() As MinistryRow
            Return CType(Me.NewRow,MinistryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MinistryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MinistryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MinistryRowChangedEvent) Is Nothing) Then
                RaiseEvent MinistryRowChanged(Me, New MinistryRowChangeEvent(CType(e.Row,MinistryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MinistryRowChangingEvent) Is Nothing) Then
                RaiseEvent MinistryRowChanging(Me, New MinistryRowChangeEvent(CType(e.Row,MinistryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MinistryRowDeletedEvent) Is Nothing) Then
                RaiseEvent MinistryRowDeleted(Me, New MinistryRowChangeEvent(CType(e.Row,MinistryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MinistryRowDeletingEvent) Is Nothing) Then
                RaiseEvent MinistryRowDeleting(Me, New MinistryRowChangeEvent(CType(e.Row,MinistryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMinistryRow(ByVal row As MinistryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "MinistryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OfficeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnMinistryID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnCityID As Global.System.Data.DataColumn
        
        Private columnOfficer As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnWeb As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Office"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinistryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinistryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OfficerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOfficer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OfficeRow
            Get
                Return CType(Me.Rows(index),OfficeRow)
            End Get
        End Property
        
    End Class
    
End Class
