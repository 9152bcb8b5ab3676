Option Strict Off
Option Explicit On

Namespace ProtocolManager75Tools
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PM75Dataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class PM75Dataset
    Inherits Global.System.Data.DataSet
    
    Private tableLU_Contact As LU_ContactDataTable
    
    Private tableMethod As MethodDataTable
    
    Private tableMethod_Attribute As Method_AttributeDataTable
    
    Private tableMethod_Attribute_Codes As Method_Attribute_CodesDataTable
    
    Private tableMethod_Version As Method_VersionDataTable
    
    Private tableMM_Method_Reference As MM_Method_ReferenceDataTable
    
    Private tableMM_Organization_Method As MM_Organization_MethodDataTable
    
    Private tableMM_Project_Protocol As MM_Project_ProtocolDataTable
    
    Private tableMM_Protocol_Method As MM_Protocol_MethodDataTable
    
    Private tableOrganization As OrganizationDataTable
    
    Private tableOrganization_Type As Organization_TypeDataTable
    
    Private tableProgram As ProgramDataTable
    
    Private tableProject As ProjectDataTable
    
    Private tableProtocol As ProtocolDataTable
    
    Private tableProtocol_Version As Protocol_VersionDataTable
    
    Private tableReference_Book As Reference_BookDataTable
    
    Private tableReference_Journal As Reference_JournalDataTable
    
    Private tableReference_WebSite As Reference_WebSiteDataTable
    
    Private tableSchema_Version As Schema_VersionDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
            If (Not (ds.Tables("LU_Contact")) Is Nothing) Then
                MyBase.Tables.Add(New LU_ContactDataTable(ds.Tables("LU_Contact")))
            End If
            If (Not (ds.Tables("Method")) Is Nothing) Then
                MyBase.Tables.Add(New MethodDataTable(ds.Tables("Method")))
            End If
            If (Not (ds.Tables("Method_Attribute")) Is Nothing) Then
                MyBase.Tables.Add(New Method_AttributeDataTable(ds.Tables("Method_Attribute")))
            End If
            If (Not (ds.Tables("Method_Attribute_Codes")) Is Nothing) Then
                MyBase.Tables.Add(New Method_Attribute_CodesDataTable(ds.Tables("Method_Attribute_Codes")))
            End If
            If (Not (ds.Tables("Method_Version")) Is Nothing) Then
                MyBase.Tables.Add(New Method_VersionDataTable(ds.Tables("Method_Version")))
            End If
            If (Not (ds.Tables("MM_Method_Reference")) Is Nothing) Then
                MyBase.Tables.Add(New MM_Method_ReferenceDataTable(ds.Tables("MM_Method_Reference")))
            End If
            If (Not (ds.Tables("MM_Organization_Method")) Is Nothing) Then
                MyBase.Tables.Add(New MM_Organization_MethodDataTable(ds.Tables("MM_Organization_Method")))
            End If
            If (Not (ds.Tables("MM_Project_Protocol")) Is Nothing) Then
                MyBase.Tables.Add(New MM_Project_ProtocolDataTable(ds.Tables("MM_Project_Protocol")))
            End If
            If (Not (ds.Tables("MM_Protocol_Method")) Is Nothing) Then
                MyBase.Tables.Add(New MM_Protocol_MethodDataTable(ds.Tables("MM_Protocol_Method")))
            End If
            If (Not (ds.Tables("Organization")) Is Nothing) Then
                MyBase.Tables.Add(New OrganizationDataTable(ds.Tables("Organization")))
            End If
            If (Not (ds.Tables("Organization_Type")) Is Nothing) Then
                MyBase.Tables.Add(New Organization_TypeDataTable(ds.Tables("Organization_Type")))
            End If
            If (Not (ds.Tables("Program")) Is Nothing) Then
                MyBase.Tables.Add(New ProgramDataTable(ds.Tables("Program")))
            End If
            If (Not (ds.Tables("Project")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectDataTable(ds.Tables("Project")))
            End If
            If (Not (ds.Tables("Protocol")) Is Nothing) Then
                MyBase.Tables.Add(New ProtocolDataTable(ds.Tables("Protocol")))
            End If
            If (Not (ds.Tables("Protocol_Version")) Is Nothing) Then
                MyBase.Tables.Add(New Protocol_VersionDataTable(ds.Tables("Protocol_Version")))
            End If
            If (Not (ds.Tables("Reference_Book")) Is Nothing) Then
                MyBase.Tables.Add(New Reference_BookDataTable(ds.Tables("Reference_Book")))
            End If
            If (Not (ds.Tables("Reference_Journal")) Is Nothing) Then
                MyBase.Tables.Add(New Reference_JournalDataTable(ds.Tables("Reference_Journal")))
            End If
            If (Not (ds.Tables("Reference_WebSite")) Is Nothing) Then
                MyBase.Tables.Add(New Reference_WebSiteDataTable(ds.Tables("Reference_WebSite")))
            End If
            If (Not (ds.Tables("Schema_Version")) Is Nothing) Then
                MyBase.Tables.Add(New Schema_VersionDataTable(ds.Tables("Schema_Version")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LU_Contact() As LU_ContactDataTable
        Get
            Return Me.tableLU_Contact
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Method() As MethodDataTable
        Get
            Return Me.tableMethod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Method_Attribute() As Method_AttributeDataTable
        Get
            Return Me.tableMethod_Attribute
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Method_Attribute_Codes() As Method_Attribute_CodesDataTable
        Get
            Return Me.tableMethod_Attribute_Codes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Method_Version() As Method_VersionDataTable
        Get
            Return Me.tableMethod_Version
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MM_Method_Reference() As MM_Method_ReferenceDataTable
        Get
            Return Me.tableMM_Method_Reference
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MM_Organization_Method() As MM_Organization_MethodDataTable
        Get
            Return Me.tableMM_Organization_Method
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MM_Project_Protocol() As MM_Project_ProtocolDataTable
        Get
            Return Me.tableMM_Project_Protocol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MM_Protocol_Method() As MM_Protocol_MethodDataTable
        Get
            Return Me.tableMM_Protocol_Method
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Organization() As OrganizationDataTable
        Get
            Return Me.tableOrganization
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Organization_Type() As Organization_TypeDataTable
        Get
            Return Me.tableOrganization_Type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Program() As ProgramDataTable
        Get
            Return Me.tableProgram
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Project() As ProjectDataTable
        Get
            Return Me.tableProject
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Protocol() As ProtocolDataTable
        Get
            Return Me.tableProtocol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Protocol_Version() As Protocol_VersionDataTable
        Get
            Return Me.tableProtocol_Version
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reference_Book() As Reference_BookDataTable
        Get
            Return Me.tableReference_Book
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reference_Journal() As Reference_JournalDataTable
        Get
            Return Me.tableReference_Journal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reference_WebSite() As Reference_WebSiteDataTable
        Get
            Return Me.tableReference_WebSite
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Schema_Version() As Schema_VersionDataTable
        Get
            Return Me.tableSchema_Version
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PM75Dataset = CType(MyBase.Clone,PM75Dataset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("LU_Contact")) Is Nothing) Then
                MyBase.Tables.Add(New LU_ContactDataTable(ds.Tables("LU_Contact")))
            End If
            If (Not (ds.Tables("Method")) Is Nothing) Then
                MyBase.Tables.Add(New MethodDataTable(ds.Tables("Method")))
            End If
            If (Not (ds.Tables("Method_Attribute")) Is Nothing) Then
                MyBase.Tables.Add(New Method_AttributeDataTable(ds.Tables("Method_Attribute")))
            End If
            If (Not (ds.Tables("Method_Attribute_Codes")) Is Nothing) Then
                MyBase.Tables.Add(New Method_Attribute_CodesDataTable(ds.Tables("Method_Attribute_Codes")))
            End If
            If (Not (ds.Tables("Method_Version")) Is Nothing) Then
                MyBase.Tables.Add(New Method_VersionDataTable(ds.Tables("Method_Version")))
            End If
            If (Not (ds.Tables("MM_Method_Reference")) Is Nothing) Then
                MyBase.Tables.Add(New MM_Method_ReferenceDataTable(ds.Tables("MM_Method_Reference")))
            End If
            If (Not (ds.Tables("MM_Organization_Method")) Is Nothing) Then
                MyBase.Tables.Add(New MM_Organization_MethodDataTable(ds.Tables("MM_Organization_Method")))
            End If
            If (Not (ds.Tables("MM_Project_Protocol")) Is Nothing) Then
                MyBase.Tables.Add(New MM_Project_ProtocolDataTable(ds.Tables("MM_Project_Protocol")))
            End If
            If (Not (ds.Tables("MM_Protocol_Method")) Is Nothing) Then
                MyBase.Tables.Add(New MM_Protocol_MethodDataTable(ds.Tables("MM_Protocol_Method")))
            End If
            If (Not (ds.Tables("Organization")) Is Nothing) Then
                MyBase.Tables.Add(New OrganizationDataTable(ds.Tables("Organization")))
            End If
            If (Not (ds.Tables("Organization_Type")) Is Nothing) Then
                MyBase.Tables.Add(New Organization_TypeDataTable(ds.Tables("Organization_Type")))
            End If
            If (Not (ds.Tables("Program")) Is Nothing) Then
                MyBase.Tables.Add(New ProgramDataTable(ds.Tables("Program")))
            End If
            If (Not (ds.Tables("Project")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectDataTable(ds.Tables("Project")))
            End If
            If (Not (ds.Tables("Protocol")) Is Nothing) Then
                MyBase.Tables.Add(New ProtocolDataTable(ds.Tables("Protocol")))
            End If
            If (Not (ds.Tables("Protocol_Version")) Is Nothing) Then
                MyBase.Tables.Add(New Protocol_VersionDataTable(ds.Tables("Protocol_Version")))
            End If
            If (Not (ds.Tables("Reference_Book")) Is Nothing) Then
                MyBase.Tables.Add(New Reference_BookDataTable(ds.Tables("Reference_Book")))
            End If
            If (Not (ds.Tables("Reference_Journal")) Is Nothing) Then
                MyBase.Tables.Add(New Reference_JournalDataTable(ds.Tables("Reference_Journal")))
            End If
            If (Not (ds.Tables("Reference_WebSite")) Is Nothing) Then
                MyBase.Tables.Add(New Reference_WebSiteDataTable(ds.Tables("Reference_WebSite")))
            End If
            If (Not (ds.Tables("Schema_Version")) Is Nothing) Then
                MyBase.Tables.Add(New Schema_VersionDataTable(ds.Tables("Schema_Version")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableLU_Contact = CType(MyBase.Tables("LU_Contact"),LU_ContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLU_Contact) Is Nothing) Then
                Me.tableLU_Contact.InitVars
            End If
        End If
        Me.tableMethod = CType(MyBase.Tables("Method"),MethodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMethod) Is Nothing) Then
                Me.tableMethod.InitVars
            End If
        End If
        Me.tableMethod_Attribute = CType(MyBase.Tables("Method_Attribute"),Method_AttributeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMethod_Attribute) Is Nothing) Then
                Me.tableMethod_Attribute.InitVars
            End If
        End If
        Me.tableMethod_Attribute_Codes = CType(MyBase.Tables("Method_Attribute_Codes"),Method_Attribute_CodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMethod_Attribute_Codes) Is Nothing) Then
                Me.tableMethod_Attribute_Codes.InitVars
            End If
        End If
        Me.tableMethod_Version = CType(MyBase.Tables("Method_Version"),Method_VersionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMethod_Version) Is Nothing) Then
                Me.tableMethod_Version.InitVars
            End If
        End If
        Me.tableMM_Method_Reference = CType(MyBase.Tables("MM_Method_Reference"),MM_Method_ReferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMM_Method_Reference) Is Nothing) Then
                Me.tableMM_Method_Reference.InitVars
            End If
        End If
        Me.tableMM_Organization_Method = CType(MyBase.Tables("MM_Organization_Method"),MM_Organization_MethodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMM_Organization_Method) Is Nothing) Then
                Me.tableMM_Organization_Method.InitVars
            End If
        End If
        Me.tableMM_Project_Protocol = CType(MyBase.Tables("MM_Project_Protocol"),MM_Project_ProtocolDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMM_Project_Protocol) Is Nothing) Then
                Me.tableMM_Project_Protocol.InitVars
            End If
        End If
        Me.tableMM_Protocol_Method = CType(MyBase.Tables("MM_Protocol_Method"),MM_Protocol_MethodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMM_Protocol_Method) Is Nothing) Then
                Me.tableMM_Protocol_Method.InitVars
            End If
        End If
        Me.tableOrganization = CType(MyBase.Tables("Organization"),OrganizationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrganization) Is Nothing) Then
                Me.tableOrganization.InitVars
            End If
        End If
        Me.tableOrganization_Type = CType(MyBase.Tables("Organization_Type"),Organization_TypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrganization_Type) Is Nothing) Then
                Me.tableOrganization_Type.InitVars
            End If
        End If
        Me.tableProgram = CType(MyBase.Tables("Program"),ProgramDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProgram) Is Nothing) Then
                Me.tableProgram.InitVars
            End If
        End If
        Me.tableProject = CType(MyBase.Tables("Project"),ProjectDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProject) Is Nothing) Then
                Me.tableProject.InitVars
            End If
        End If
        Me.tableProtocol = CType(MyBase.Tables("Protocol"),ProtocolDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProtocol) Is Nothing) Then
                Me.tableProtocol.InitVars
            End If
        End If
        Me.tableProtocol_Version = CType(MyBase.Tables("Protocol_Version"),Protocol_VersionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProtocol_Version) Is Nothing) Then
                Me.tableProtocol_Version.InitVars
            End If
        End If
        Me.tableReference_Book = CType(MyBase.Tables("Reference_Book"),Reference_BookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReference_Book) Is Nothing) Then
                Me.tableReference_Book.InitVars
            End If
        End If
        Me.tableReference_Journal = CType(MyBase.Tables("Reference_Journal"),Reference_JournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReference_Journal) Is Nothing) Then
                Me.tableReference_Journal.InitVars
            End If
        End If
        Me.tableReference_WebSite = CType(MyBase.Tables("Reference_WebSite"),Reference_WebSiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReference_WebSite) Is Nothing) Then
                Me.tableReference_WebSite.InitVars
            End If
        End If
        Me.tableSchema_Version = CType(MyBase.Tables("Schema_Version"),Schema_VersionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchema_Version) Is Nothing) Then
                Me.tableSchema_Version.InitVars
            End If
        End If
    End Sub
    
End Class

End Namespace
