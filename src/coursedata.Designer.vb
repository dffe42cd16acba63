Option Strict Off
Option Explicit On

Namespace CoursE
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("coursedata"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class coursedata
    Inherits Global.System.Data.DataSet
    
    Private tablecourse_code As course_codeDataTable
    
    Private tables_caption As s_captionDataTable
    
    Private tables_message As s_messageDataTable
    
    Private tablesession As sessionDataTable
    
    Private tablezone As zoneDataTable
    
    Private tableclient As clientDataTable
    
    Private tablecourse As courseDataTable
    
    Private tablevenue As venueDataTable
    
    Private tablel_course_category As l_course_categoryDataTable
    
    Private tableitem As itemDataTable
    
    Private tablel_course_client As l_course_clientDataTable
    
    Private tablel_schedule_client As l_schedule_clientDataTable
    
    Private tablecategory As categoryDataTable
    
    Private tableschedule As scheduleDataTable
    
    Private tablel_item_zone As l_item_zoneDataTable
    
    Private tableinvoice As invoiceDataTable
    
    Private tablel_item_client As l_item_clientDataTable
    
    Private tableclient_note As client_noteDataTable
    
    Private tableACCOUNTING As ACCOUNTINGDataTable
    
    Private tabletransaction As transactionDataTable
    
    Private tablesite As siteDataTable
    
    Private relationFK_course_session As Global.System.Data.DataRelation
    
    Private relationFK_course_zone As Global.System.Data.DataRelation
    
    Private relationFK_course_venue As Global.System.Data.DataRelation
    
    Private relationFK_l_course_category_course As Global.System.Data.DataRelation
    
    Private relationFK_item_session As Global.System.Data.DataRelation
    
    Private relationFK_l_course_client_client As Global.System.Data.DataRelation
    
    Private relationFK_l_course_client_course As Global.System.Data.DataRelation
    
    Private relationFK_l_schedule_client_client As Global.System.Data.DataRelation
    
    Private relationFK_l_course_category_category As Global.System.Data.DataRelation
    
    Private relationFK_l_schedule_client_schedule As Global.System.Data.DataRelation
    
    Private relationFK_schedule_course As Global.System.Data.DataRelation
    
    Private relationFK_item_zone_item As Global.System.Data.DataRelation
    
    Private relationFK_item_zone_zone As Global.System.Data.DataRelation
    
    Private relationFK_invoice_client As Global.System.Data.DataRelation
    
    Private relationFK_invoice_item As Global.System.Data.DataRelation
    
    Private relationFK_l_item_client_client As Global.System.Data.DataRelation
    
    Private relationFK_l_item_client_invoice As Global.System.Data.DataRelation
    
    Private relationFK_l_item_client_item As Global.System.Data.DataRelation
    
    Private relationFK_client_note_client As Global.System.Data.DataRelation
    
    Private relationFK_item_accounting As Global.System.Data.DataRelation
    
    Private relationFK_item_course As Global.System.Data.DataRelation
    
    Private relationFK_schedule_client As Global.System.Data.DataRelation
    
    Private relationFK_transaction_client As Global.System.Data.DataRelation
    
    Private relationFK_transaction_invoice As Global.System.Data.DataRelation
    
    Private relationFK_l_course_client_item_client As Global.System.Data.DataRelation
    
    Private relationFK_l_course_client_item_client1 As Global.System.Data.DataRelation
    
    Private relationFK_l_schedule_client_item_client As Global.System.Data.DataRelation
    
    Private relationFK_l_schedule_client_item_client1 As Global.System.Data.DataRelation
    
    Private relationzone_site As Global.System.Data.DataRelation
    
    Private relationclient_site As Global.System.Data.DataRelation
    
    Private relationcourse_site As Global.System.Data.DataRelation
    
    Private relationcategory_site As Global.System.Data.DataRelation
    
    Private relationitem_site As Global.System.Data.DataRelation
    
    Private relationFK_course_site As Global.System.Data.DataRelation
    
    Private relationFK_client_site As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("course_code")) Is Nothing) Then
                MyBase.Tables.Add(New course_codeDataTable(ds.Tables("course_code")))
            End If
            If (Not (ds.Tables("s_caption")) Is Nothing) Then
                MyBase.Tables.Add(New s_captionDataTable(ds.Tables("s_caption")))
            End If
            If (Not (ds.Tables("s_message")) Is Nothing) Then
                MyBase.Tables.Add(New s_messageDataTable(ds.Tables("s_message")))
            End If
            If (Not (ds.Tables("session")) Is Nothing) Then
                MyBase.Tables.Add(New sessionDataTable(ds.Tables("session")))
            End If
            If (Not (ds.Tables("zone")) Is Nothing) Then
                MyBase.Tables.Add(New zoneDataTable(ds.Tables("zone")))
            End If
            If (Not (ds.Tables("client")) Is Nothing) Then
                MyBase.Tables.Add(New clientDataTable(ds.Tables("client")))
            End If
            If (Not (ds.Tables("course")) Is Nothing) Then
                MyBase.Tables.Add(New courseDataTable(ds.Tables("course")))
            End If
            If (Not (ds.Tables("venue")) Is Nothing) Then
                MyBase.Tables.Add(New venueDataTable(ds.Tables("venue")))
            End If
            If (Not (ds.Tables("l_course_category")) Is Nothing) Then
                MyBase.Tables.Add(New l_course_categoryDataTable(ds.Tables("l_course_category")))
            End If
            If (Not (ds.Tables("item")) Is Nothing) Then
                MyBase.Tables.Add(New itemDataTable(ds.Tables("item")))
            End If
            If (Not (ds.Tables("l_course_client")) Is Nothing) Then
                MyBase.Tables.Add(New l_course_clientDataTable(ds.Tables("l_course_client")))
            End If
            If (Not (ds.Tables("l_schedule_client")) Is Nothing) Then
                MyBase.Tables.Add(New l_schedule_clientDataTable(ds.Tables("l_schedule_client")))
            End If
            If (Not (ds.Tables("category")) Is Nothing) Then
                MyBase.Tables.Add(New categoryDataTable(ds.Tables("category")))
            End If
            If (Not (ds.Tables("schedule")) Is Nothing) Then
                MyBase.Tables.Add(New scheduleDataTable(ds.Tables("schedule")))
            End If
            If (Not (ds.Tables("l_item_zone")) Is Nothing) Then
                MyBase.Tables.Add(New l_item_zoneDataTable(ds.Tables("l_item_zone")))
            End If
            If (Not (ds.Tables("invoice")) Is Nothing) Then
                MyBase.Tables.Add(New invoiceDataTable(ds.Tables("invoice")))
            End If
            If (Not (ds.Tables("l_item_client")) Is Nothing) Then
                MyBase.Tables.Add(New l_item_clientDataTable(ds.Tables("l_item_client")))
            End If
            If (Not (ds.Tables("client_note")) Is Nothing) Then
                MyBase.Tables.Add(New client_noteDataTable(ds.Tables("client_note")))
            End If
            If (Not (ds.Tables("ACCOUNTING")) Is Nothing) Then
                MyBase.Tables.Add(New ACCOUNTINGDataTable(ds.Tables("ACCOUNTING")))
            End If
            If (Not (ds.Tables("transaction")) Is Nothing) Then
                MyBase.Tables.Add(New transactionDataTable(ds.Tables("transaction")))
            End If
            If (Not (ds.Tables("site")) Is Nothing) Then
                MyBase.Tables.Add(New siteDataTable(ds.Tables("site")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property course_code() As course_codeDataTable
        Get
            Return Me.tablecourse_code
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property s_caption() As s_captionDataTable
        Get
            Return Me.tables_caption
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property s_message() As s_messageDataTable
        Get
            Return Me.tables_message
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property session() As sessionDataTable
        Get
            Return Me.tablesession
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property zone() As zoneDataTable
        Get
            Return Me.tablezone
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property client() As clientDataTable
        Get
            Return Me.tableclient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property course() As courseDataTable
        Get
            Return Me.tablecourse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property venue() As venueDataTable
        Get
            Return Me.tablevenue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property l_course_category() As l_course_categoryDataTable
        Get
            Return Me.tablel_course_category
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property item() As itemDataTable
        Get
            Return Me.tableitem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property l_course_client() As l_course_clientDataTable
        Get
            Return Me.tablel_course_client
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property l_schedule_client() As l_schedule_clientDataTable
        Get
            Return Me.tablel_schedule_client
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property category() As categoryDataTable
        Get
            Return Me.tablecategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property schedule() As scheduleDataTable
        Get
            Return Me.tableschedule
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property l_item_zone() As l_item_zoneDataTable
        Get
            Return Me.tablel_item_zone
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property invoice() As invoiceDataTable
        Get
            Return Me.tableinvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property l_item_client() As l_item_clientDataTable
        Get
            Return Me.tablel_item_client
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property client_note() As client_noteDataTable
        Get
            Return Me.tableclient_note
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCOUNTING() As ACCOUNTINGDataTable
        Get
            Return Me.tableACCOUNTING
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property [transaction]() As transactionDataTable
        Get
            Return Me.tabletransaction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property site() As siteDataTable
        Get
            Return Me.tablesite
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As coursedata = CType(MyBase.Clone,coursedata)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("course_code")) Is Nothing) Then
                MyBase.Tables.Add(New course_codeDataTable(ds.Tables("course_code")))
            End If
            If (Not (ds.Tables("s_caption")) Is Nothing) Then
                MyBase.Tables.Add(New s_captionDataTable(ds.Tables("s_caption")))
            End If
            If (Not (ds.Tables("s_message")) Is Nothing) Then
                MyBase.Tables.Add(New s_messageDataTable(ds.Tables("s_message")))
            End If
            If (Not (ds.Tables("session")) Is Nothing) Then
                MyBase.Tables.Add(New sessionDataTable(ds.Tables("session")))
            End If
            If (Not (ds.Tables("zone")) Is Nothing) Then
                MyBase.Tables.Add(New zoneDataTable(ds.Tables("zone")))
            End If
            If (Not (ds.Tables("client")) Is Nothing) Then
                MyBase.Tables.Add(New clientDataTable(ds.Tables("client")))
            End If
            If (Not (ds.Tables("course")) Is Nothing) Then
                MyBase.Tables.Add(New courseDataTable(ds.Tables("course")))
            End If
            If (Not (ds.Tables("venue")) Is Nothing) Then
                MyBase.Tables.Add(New venueDataTable(ds.Tables("venue")))
            End If
            If (Not (ds.Tables("l_course_category")) Is Nothing) Then
                MyBase.Tables.Add(New l_course_categoryDataTable(ds.Tables("l_course_category")))
            End If
            If (Not (ds.Tables("item")) Is Nothing) Then
                MyBase.Tables.Add(New itemDataTable(ds.Tables("item")))
            End If
            If (Not (ds.Tables("l_course_client")) Is Nothing) Then
                MyBase.Tables.Add(New l_course_clientDataTable(ds.Tables("l_course_client")))
            End If
            If (Not (ds.Tables("l_schedule_client")) Is Nothing) Then
                MyBase.Tables.Add(New l_schedule_clientDataTable(ds.Tables("l_schedule_client")))
            End If
            If (Not (ds.Tables("category")) Is Nothing) Then
                MyBase.Tables.Add(New categoryDataTable(ds.Tables("category")))
            End If
            If (Not (ds.Tables("schedule")) Is Nothing) Then
                MyBase.Tables.Add(New scheduleDataTable(ds.Tables("schedule")))
            End If
            If (Not (ds.Tables("l_item_zone")) Is Nothing) Then
                MyBase.Tables.Add(New l_item_zoneDataTable(ds.Tables("l_item_zone")))
            End If
            If (Not (ds.Tables("invoice")) Is Nothing) Then
                MyBase.Tables.Add(New invoiceDataTable(ds.Tables("invoice")))
            End If
            If (Not (ds.Tables("l_item_client")) Is Nothing) Then
                MyBase.Tables.Add(New l_item_clientDataTable(ds.Tables("l_item_client")))
            End If
            If (Not (ds.Tables("client_note")) Is Nothing) Then
                MyBase.Tables.Add(New client_noteDataTable(ds.Tables("client_note")))
            End If
            If (Not (ds.Tables("ACCOUNTING")) Is Nothing) Then
                MyBase.Tables.Add(New ACCOUNTINGDataTable(ds.Tables("ACCOUNTING")))
            End If
            If (Not (ds.Tables("transaction")) Is Nothing) Then
                MyBase.Tables.Add(New transactionDataTable(ds.Tables("transaction")))
            End If
            If (Not (ds.Tables("site")) Is Nothing) Then
                MyBase.Tables.Add(New siteDataTable(ds.Tables("site")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
End Namespace
