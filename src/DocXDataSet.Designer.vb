'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DocXDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DocXDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableMinistry As MinistryDataTable
    
    Private tableOffice As OfficeDataTable
    
    Private tablePostMedium As PostMediumDataTable
    
    Private tablePostType As PostTypeDataTable
    
    Private tableOutwardRegister As OutwardRegisterDataTable
    
    Private tableHeadGroup As HeadGroupDataTable
    
    Private tableContacts As ContactsDataTable
    
    Private tableEnquiry As EnquiryDataTable
    
    Private tablevisitbook As visitbookDataTable
    
    Private tableLogin As LoginDataTable
    
    Private tableInwardReportview As InwardReportviewDataTable
    
    Private tableOutwardReport As OutwardReportDataTable
    
    Private tableInwardRegister As InwardRegisterDataTable
    
    Private tableOfficeMinistryview As OfficeMinistryviewDataTable
    
    Private tableCountry As CountryDataTable
    
    Private tableStates As StatesDataTable
    
    Private tableCity As CityDataTable
    
    Private tableState As StateDataTable
    
    Private tableDistrict As DistrictDataTable
    
    Private tableTahsil As TahsilDataTable
    
    Private tablelocation As locationDataTable
    
    Private tableSettingA As SettingADataTable
    
    Private tableBusinessInformation As BusinessInformationDataTable
    
    Private relationMinistry_Office As Global.System.Data.DataRelation
    
    Private relationFK_OutwardRegister_Office As Global.System.Data.DataRelation
    
    Private relationFK_Contacts_HeadGroup As Global.System.Data.DataRelation
    
    Private relationFK_InwardRegister_Office As Global.System.Data.DataRelation
    
    Private relationFK_InwardRegister_PostType As Global.System.Data.DataRelation
    
    Private relationFK_States_Country As Global.System.Data.DataRelation
    
    Private relationFK_Office_City As Global.System.Data.DataRelation
    
    Private relationFK_OutwardRegister_City As Global.System.Data.DataRelation
    
    Private relationFK_InwardRegister_City1 As Global.System.Data.DataRelation
    
    Private relationFK_City_States As Global.System.Data.DataRelation
    
    Private relationFK_District_State As Global.System.Data.DataRelation
    
    Private relationFK_Tahsil_District As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Ministry")) Is Nothing) Then
                MyBase.Tables.Add(New MinistryDataTable(ds.Tables("Ministry")))
            End If
            If (Not (ds.Tables("Office")) Is Nothing) Then
                MyBase.Tables.Add(New OfficeDataTable(ds.Tables("Office")))
            End If
            If (Not (ds.Tables("PostMedium")) Is Nothing) Then
                MyBase.Tables.Add(New PostMediumDataTable(ds.Tables("PostMedium")))
            End If
            If (Not (ds.Tables("PostType")) Is Nothing) Then
                MyBase.Tables.Add(New PostTypeDataTable(ds.Tables("PostType")))
            End If
            If (Not (ds.Tables("OutwardRegister")) Is Nothing) Then
                MyBase.Tables.Add(New OutwardRegisterDataTable(ds.Tables("OutwardRegister")))
            End If
            If (Not (ds.Tables("HeadGroup")) Is Nothing) Then
                MyBase.Tables.Add(New HeadGroupDataTable(ds.Tables("HeadGroup")))
            End If
            If (Not (ds.Tables("Contacts")) Is Nothing) Then
                MyBase.Tables.Add(New ContactsDataTable(ds.Tables("Contacts")))
            End If
            If (Not (ds.Tables("Enquiry")) Is Nothing) Then
                MyBase.Tables.Add(New EnquiryDataTable(ds.Tables("Enquiry")))
            End If
            If (Not (ds.Tables("visitbook")) Is Nothing) Then
                MyBase.Tables.Add(New visitbookDataTable(ds.Tables("visitbook")))
            End If
            If (Not (ds.Tables("Login")) Is Nothing) Then
                MyBase.Tables.Add(New LoginDataTable(ds.Tables("Login")))
            End If
            If (Not (ds.Tables("InwardReportview")) Is Nothing) Then
                MyBase.Tables.Add(New InwardReportviewDataTable(ds.Tables("InwardReportview")))
            End If
            If (Not (ds.Tables("OutwardReport")) Is Nothing) Then
                MyBase.Tables.Add(New OutwardReportDataTable(ds.Tables("OutwardReport")))
            End If
            If (Not (ds.Tables("InwardRegister")) Is Nothing) Then
                MyBase.Tables.Add(New InwardRegisterDataTable(ds.Tables("InwardRegister")))
            End If
            If (Not (ds.Tables("OfficeMinistryview")) Is Nothing) Then
                MyBase.Tables.Add(New OfficeMinistryviewDataTable(ds.Tables("OfficeMinistryview")))
            End If
            If (Not (ds.Tables("Country")) Is Nothing) Then
                MyBase.Tables.Add(New CountryDataTable(ds.Tables("Country")))
            End If
            If (Not (ds.Tables("States")) Is Nothing) Then
                MyBase.Tables.Add(New StatesDataTable(ds.Tables("States")))
            End If
            If (Not (ds.Tables("City")) Is Nothing) Then
                MyBase.Tables.Add(New CityDataTable(ds.Tables("City")))
            End If
            If (Not (ds.Tables("State")) Is Nothing) Then
                MyBase.Tables.Add(New StateDataTable(ds.Tables("State")))
            End If
            If (Not (ds.Tables("District")) Is Nothing) Then
                MyBase.Tables.Add(New DistrictDataTable(ds.Tables("District")))
            End If
            If (Not (ds.Tables("Tahsil")) Is Nothing) Then
                MyBase.Tables.Add(New TahsilDataTable(ds.Tables("Tahsil")))
            End If
            If (Not (ds.Tables("location")) Is Nothing) Then
                MyBase.Tables.Add(New locationDataTable(ds.Tables("location")))
            End If
            If (Not (ds.Tables("SettingA")) Is Nothing) Then
                MyBase.Tables.Add(New SettingADataTable(ds.Tables("SettingA")))
            End If
            If (Not (ds.Tables("BusinessInformation")) Is Nothing) Then
                MyBase.Tables.Add(New BusinessInformationDataTable(ds.Tables("BusinessInformation")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ministry() As MinistryDataTable
        Get
            Return Me.tableMinistry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Office() As OfficeDataTable
        Get
            Return Me.tableOffice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PostMedium() As PostMediumDataTable
        Get
            Return Me.tablePostMedium
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PostType() As PostTypeDataTable
        Get
            Return Me.tablePostType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OutwardRegister() As OutwardRegisterDataTable
        Get
            Return Me.tableOutwardRegister
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HeadGroup() As HeadGroupDataTable
        Get
            Return Me.tableHeadGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contacts() As ContactsDataTable
        Get
            Return Me.tableContacts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Enquiry() As EnquiryDataTable
        Get
            Return Me.tableEnquiry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property visitbook() As visitbookDataTable
        Get
            Return Me.tablevisitbook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Login() As LoginDataTable
        Get
            Return Me.tableLogin
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InwardReportview() As InwardReportviewDataTable
        Get
            Return Me.tableInwardReportview
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OutwardReport() As OutwardReportDataTable
        Get
            Return Me.tableOutwardReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InwardRegister() As InwardRegisterDataTable
        Get
            Return Me.tableInwardRegister
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OfficeMinistryview() As OfficeMinistryviewDataTable
        Get
            Return Me.tableOfficeMinistryview
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Country() As CountryDataTable
        Get
            Return Me.tableCountry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property States() As StatesDataTable
        Get
            Return Me.tableStates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property City() As CityDataTable
        Get
            Return Me.tableCity
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property State() As StateDataTable
        Get
            Return Me.tableState
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property District() As DistrictDataTable
        Get
            Return Me.tableDistrict
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tahsil() As TahsilDataTable
        Get
            Return Me.tableTahsil
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property location() As locationDataTable
        Get
            Return Me.tablelocation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SettingA() As SettingADataTable
        Get
            Return Me.tableSettingA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BusinessInformation() As BusinessInformationDataTable
        Get
            Return Me.tableBusinessInformation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DocXDataSet = CType(MyBase.Clone,DocXDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Ministry")) Is Nothing) Then
                MyBase.Tables.Add(New MinistryDataTable(ds.Tables("Ministry")))
            End If
            If (Not (ds.Tables("Office")) Is Nothing) Then
                MyBase.Tables.Add(New OfficeDataTable(ds.Tables("Office")))
            End If
            If (Not (ds.Tables("PostMedium")) Is Nothing) Then
                MyBase.Tables.Add(New PostMediumDataTable(ds.Tables("PostMedium")))
            End If
            If (Not (ds.Tables("PostType")) Is Nothing) Then
                MyBase.Tables.Add(New PostTypeDataTable(ds.Tables("PostType")))
            End If
            If (Not (ds.Tables("OutwardRegister")) Is Nothing) Then
                MyBase.Tables.Add(New OutwardRegisterDataTable(ds.Tables("OutwardRegister")))
            End If
            If (Not (ds.Tables("HeadGroup")) Is Nothing) Then
                MyBase.Tables.Add(New HeadGroupDataTable(ds.Tables("HeadGroup")))
            End If
            If (Not (ds.Tables("Contacts")) Is Nothing) Then
                MyBase.Tables.Add(New ContactsDataTable(ds.Tables("Contacts")))
            End If
            If (Not (ds.Tables("Enquiry")) Is Nothing) Then
                MyBase.Tables.Add(New EnquiryDataTable(ds.Tables("Enquiry")))
            End If
            If (Not (ds.Tables("visitbook")) Is Nothing) Then
                MyBase.Tables.Add(New visitbookDataTable(ds.Tables("visitbook")))
            End If
            If (Not (ds.Tables("Login")) Is Nothing) Then
                MyBase.Tables.Add(New LoginDataTable(ds.Tables("Login")))
            End If
            If (Not (ds.Tables("InwardReportview")) Is Nothing) Then
                MyBase.Tables.Add(New InwardReportviewDataTable(ds.Tables("InwardReportview")))
            End If
            If (Not (ds.Tables("OutwardReport")) Is Nothing) Then
                MyBase.Tables.Add(New OutwardReportDataTable(ds.Tables("OutwardReport")))
            End If
            If (Not (ds.Tables("InwardRegister")) Is Nothing) Then
                MyBase.Tables.Add(New InwardRegisterDataTable(ds.Tables("InwardRegister")))
            End If
            If (Not (ds.Tables("OfficeMinistryview")) Is Nothing) Then
                MyBase.Tables.Add(New OfficeMinistryviewDataTable(ds.Tables("OfficeMinistryview")))
            End If
            If (Not (ds.Tables("Country")) Is Nothing) Then
                MyBase.Tables.Add(New CountryDataTable(ds.Tables("Country")))
            End If
            If (Not (ds.Tables("States")) Is Nothing) Then
                MyBase.Tables.Add(New StatesDataTable(ds.Tables("States")))
            End If
            If (Not (ds.Tables("City")) Is Nothing) Then
                MyBase.Tables.Add(New CityDataTable(ds.Tables("City")))
            End If
            If (Not (ds.Tables("State")) Is Nothing) Then
                MyBase.Tables.Add(New StateDataTable(ds.Tables("State")))
            End If
            If (Not (ds.Tables("District")) Is Nothing) Then
                MyBase.Tables.Add(New DistrictDataTable(ds.Tables("District")))
            End If
            If (Not (ds.Tables("Tahsil")) Is Nothing) Then
                MyBase.Tables.Add(New TahsilDataTable(ds.Tables("Tahsil")))
            End If
            If (Not (ds.Tables("location")) Is Nothing) Then
                MyBase.Tables.Add(New locationDataTable(ds.Tables("location")))
            End If
            If (Not (ds.Tables("SettingA")) Is Nothing) Then
                MyBase.Tables.Add(New SettingADataTable(ds.Tables("SettingA")))
            End If
            If (Not (ds.Tables("BusinessInformation")) Is Nothing) Then
                MyBase.Tables.Add(New BusinessInformationDataTable(ds.Tables("BusinessInformation")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMinistry = CType(MyBase.Tables("Ministry"),MinistryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMinistry) Is Nothing) Then
                Me.tableMinistry.InitVars
            End If
        End If
        Me.tableOffice = CType(MyBase.Tables("Office"),OfficeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOffice) Is Nothing) Then
                Me.tableOffice.InitVars
            End If
        End If
        Me.tablePostMedium = CType(MyBase.Tables("PostMedium"),PostMediumDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePostMedium) Is Nothing) Then
                Me.tablePostMedium.InitVars
            End If
        End If
        Me.tablePostType = CType(MyBase.Tables("PostType"),PostTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePostType) Is Nothing) Then
                Me.tablePostType.InitVars
            End If
        End If
        Me.tableOutwardRegister = CType(MyBase.Tables("OutwardRegister"),OutwardRegisterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOutwardRegister) Is Nothing) Then
                Me.tableOutwardRegister.InitVars
            End If
        End If
        Me.tableHeadGroup = CType(MyBase.Tables("HeadGroup"),HeadGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHeadGroup) Is Nothing) Then
                Me.tableHeadGroup.InitVars
            End If
        End If
        Me.tableContacts = CType(MyBase.Tables("Contacts"),ContactsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContacts) Is Nothing) Then
                Me.tableContacts.InitVars
            End If
        End If
        Me.tableEnquiry = CType(MyBase.Tables("Enquiry"),EnquiryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEnquiry) Is Nothing) Then
                Me.tableEnquiry.InitVars
            End If
        End If
        Me.tablevisitbook = CType(MyBase.Tables("visitbook"),visitbookDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevisitbook) Is Nothing) Then
                Me.tablevisitbook.InitVars
            End If
        End If
        Me.tableLogin = CType(MyBase.Tables("Login"),LoginDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogin) Is Nothing) Then
                Me.tableLogin.InitVars
            End If
        End If
        Me.tableInwardReportview = CType(MyBase.Tables("InwardReportview"),InwardReportviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInwardReportview) Is Nothing) Then
                Me.tableInwardReportview.InitVars
            End If
        End If
        Me.tableOutwardReport = CType(MyBase.Tables("OutwardReport"),OutwardReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOutwardReport) Is Nothing) Then
                Me.tableOutwardReport.InitVars
            End If
        End If
        Me.tableInwardRegister = CType(MyBase.Tables("InwardRegister"),InwardRegisterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInwardRegister) Is Nothing) Then
                Me.tableInwardRegister.InitVars
            End If
        End If
        Me.tableOfficeMinistryview = CType(MyBase.Tables("OfficeMinistryview"),OfficeMinistryviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOfficeMinistryview) Is Nothing) Then
                Me.tableOfficeMinistryview.InitVars
            End If
        End If
        Me.tableCountry = CType(MyBase.Tables("Country"),CountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCountry) Is Nothing) Then
                Me.tableCountry.InitVars
            End If
        End If
        Me.tableStates = CType(MyBase.Tables("States"),StatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStates) Is Nothing) Then
                Me.tableStates.InitVars
            End If
        End If
        Me.tableCity = CType(MyBase.Tables("City"),CityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCity) Is Nothing) Then
                Me.tableCity.InitVars
            End If
        End If
        Me.tableState = CType(MyBase.Tables("State"),StateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableState) Is Nothing) Then
                Me.tableState.InitVars
            End If
        End If
        Me.tableDistrict = CType(MyBase.Tables("District"),DistrictDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDistrict) Is Nothing) Then
                Me.tableDistrict.InitVars
            End If
        End If
        Me.tableTahsil = CType(MyBase.Tables("Tahsil"),TahsilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTahsil) Is Nothing) Then
                Me.tableTahsil.InitVars
            End If
        End If
        Me.tablelocation = CType(MyBase.Tables("location"),locationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelocation) Is Nothing) Then
                Me.tablelocation.InitVars
            End If
        End If
        Me.tableSettingA = CType(MyBase.Tables("SettingA"),SettingADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSettingA) Is Nothing) Then
                Me.tableSettingA.InitVars
            End If
        End If
        Me.tableBusinessInformation = CType(MyBase.Tables("BusinessInformation"),BusinessInformationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBusinessInformation) Is Nothing) Then
                Me.tableBusinessInformation.InitVars
            End If
        End If
        Me.relationMinistry_Office = Me.Relations("Ministry_Office")
        Me.relationFK_OutwardRegister_Office = Me.Relations("FK_OutwardRegister_Office")
        Me.relationFK_Contacts_HeadGroup = Me.Relations("FK_Contacts_HeadGroup")
        Me.relationFK_InwardRegister_Office = Me.Relations("FK_InwardRegister_Office")
        Me.relationFK_InwardRegister_PostType = Me.Relations("FK_InwardRegister_PostType")
        Me.relationFK_States_Country = Me.Relations("FK_States_Country")
        Me.relationFK_Office_City = Me.Relations("FK_Office_City")
        Me.relationFK_OutwardRegister_City = Me.Relations("FK_OutwardRegister_City")
        Me.relationFK_InwardRegister_City1 = Me.Relations("FK_InwardRegister_City1")
        Me.relationFK_City_States = Me.Relations("FK_City_States")
        Me.relationFK_District_State = Me.Relations("FK_District_State")
        Me.relationFK_Tahsil_District = Me.Relations("FK_Tahsil_District")
    End Sub
    
End Class
