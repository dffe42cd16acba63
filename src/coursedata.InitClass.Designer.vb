Namespace CoursE
Partial Public Class coursedata
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecourse_code = CType(MyBase.Tables("course_code"),course_codeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecourse_code) Is Nothing) Then
                Me.tablecourse_code.InitVars
            End If
        End If
        Me.tables_caption = CType(MyBase.Tables("s_caption"),s_captionDataTable)
        If (initTable = true) Then
            If (Not (Me.tables_caption) Is Nothing) Then
                Me.tables_caption.InitVars
            End If
        End If
        Me.tables_message = CType(MyBase.Tables("s_message"),s_messageDataTable)
        If (initTable = true) Then
            If (Not (Me.tables_message) Is Nothing) Then
                Me.tables_message.InitVars
            End If
        End If
        Me.tablesession = CType(MyBase.Tables("session"),sessionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesession) Is Nothing) Then
                Me.tablesession.InitVars
            End If
        End If
        Me.tablezone = CType(MyBase.Tables("zone"),zoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tablezone) Is Nothing) Then
                Me.tablezone.InitVars
            End If
        End If
        Me.tableclient = CType(MyBase.Tables("client"),clientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclient) Is Nothing) Then
                Me.tableclient.InitVars
            End If
        End If
        Me.tablecourse = CType(MyBase.Tables("course"),courseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecourse) Is Nothing) Then
                Me.tablecourse.InitVars
            End If
        End If
        Me.tablevenue = CType(MyBase.Tables("venue"),venueDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevenue) Is Nothing) Then
                Me.tablevenue.InitVars
            End If
        End If
        Me.tablel_course_category = CType(MyBase.Tables("l_course_category"),l_course_categoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablel_course_category) Is Nothing) Then
                Me.tablel_course_category.InitVars
            End If
        End If
        Me.tableitem = CType(MyBase.Tables("item"),itemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitem) Is Nothing) Then
                Me.tableitem.InitVars
            End If
        End If
        Me.tablel_course_client = CType(MyBase.Tables("l_course_client"),l_course_clientDataTable)
        If (initTable = true) Then
            If (Not (Me.tablel_course_client) Is Nothing) Then
                Me.tablel_course_client.InitVars
            End If
        End If
        Me.tablel_schedule_client = CType(MyBase.Tables("l_schedule_client"),l_schedule_clientDataTable)
        If (initTable = true) Then
            If (Not (Me.tablel_schedule_client) Is Nothing) Then
                Me.tablel_schedule_client.InitVars
            End If
        End If
        Me.tablecategory = CType(MyBase.Tables("category"),categoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecategory) Is Nothing) Then
                Me.tablecategory.InitVars
            End If
        End If
        Me.tableschedule = CType(MyBase.Tables("schedule"),scheduleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableschedule) Is Nothing) Then
                Me.tableschedule.InitVars
            End If
        End If
        Me.tablel_item_zone = CType(MyBase.Tables("l_item_zone"),l_item_zoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tablel_item_zone) Is Nothing) Then
                Me.tablel_item_zone.InitVars
            End If
        End If
        Me.tableinvoice = CType(MyBase.Tables("invoice"),invoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinvoice) Is Nothing) Then
                Me.tableinvoice.InitVars
            End If
        End If
        Me.tablel_item_client = CType(MyBase.Tables("l_item_client"),l_item_clientDataTable)
        If (initTable = true) Then
            If (Not (Me.tablel_item_client) Is Nothing) Then
                Me.tablel_item_client.InitVars
            End If
        End If
        Me.tableclient_note = CType(MyBase.Tables("client_note"),client_noteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclient_note) Is Nothing) Then
                Me.tableclient_note.InitVars
            End If
        End If
        Me.tableACCOUNTING = CType(MyBase.Tables("ACCOUNTING"),ACCOUNTINGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCOUNTING) Is Nothing) Then
                Me.tableACCOUNTING.InitVars
            End If
        End If
        Me.tabletransaction = CType(MyBase.Tables("transaction"),transactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletransaction) Is Nothing) Then
                Me.tabletransaction.InitVars
            End If
        End If
        Me.tablesite = CType(MyBase.Tables("site"),siteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesite) Is Nothing) Then
                Me.tablesite.InitVars
            End If
        End If
        Me.relationFK_course_session = Me.Relations("FK_course_session")
        Me.relationFK_course_zone = Me.Relations("FK_course_zone")
        Me.relationFK_course_venue = Me.Relations("FK_course_venue")
        Me.relationFK_l_course_category_course = Me.Relations("FK_l_course_category_course")
        Me.relationFK_item_session = Me.Relations("FK_item_session")
        Me.relationFK_l_course_client_client = Me.Relations("FK_l_course_client_client")
        Me.relationFK_l_course_client_course = Me.Relations("FK_l_course_client_course")
        Me.relationFK_l_schedule_client_client = Me.Relations("FK_l_schedule_client_client")
        Me.relationFK_l_course_category_category = Me.Relations("FK_l_course_category_category")
        Me.relationFK_l_schedule_client_schedule = Me.Relations("FK_l_schedule_client_schedule")
        Me.relationFK_schedule_course = Me.Relations("FK_schedule_course")
        Me.relationFK_item_zone_item = Me.Relations("FK_item_zone_item")
        Me.relationFK_item_zone_zone = Me.Relations("FK_item_zone_zone")
        Me.relationFK_invoice_client = Me.Relations("FK_invoice_client")
        Me.relationFK_invoice_item = Me.Relations("FK_invoice_item")
        Me.relationFK_l_item_client_client = Me.Relations("FK_l_item_client_client")
        Me.relationFK_l_item_client_invoice = Me.Relations("FK_l_item_client_invoice")
        Me.relationFK_l_item_client_item = Me.Relations("FK_l_item_client_item")
        Me.relationFK_client_note_client = Me.Relations("FK_client_note_client")
        Me.relationFK_item_accounting = Me.Relations("FK_item_accounting")
        Me.relationFK_item_course = Me.Relations("FK_item_course")
        Me.relationFK_schedule_client = Me.Relations("FK_schedule_client")
        Me.relationFK_transaction_client = Me.Relations("FK_transaction_client")
        Me.relationFK_transaction_invoice = Me.Relations("FK_transaction_invoice")
        Me.relationFK_l_course_client_item_client = Me.Relations("FK_l_course_client_item_client")
        Me.relationFK_l_course_client_item_client1 = Me.Relations("FK_l_course_client_item_client1")
        Me.relationFK_l_schedule_client_item_client = Me.Relations("FK_l_schedule_client_item_client")
        Me.relationFK_l_schedule_client_item_client1 = Me.Relations("FK_l_schedule_client_item_client1")
        Me.relationzone_site = Me.Relations("zone_site")
        Me.relationclient_site = Me.Relations("client_site")
        Me.relationcourse_site = Me.Relations("course_site")
        Me.relationcategory_site = Me.Relations("category_site")
        Me.relationitem_site = Me.Relations("item_site")
        Me.relationFK_course_site = Me.Relations("FK_course_site")
        Me.relationFK_client_site = Me.Relations("FK_client_site")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "coursedata"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/coursedata.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecourse_code = New course_codeDataTable()
        MyBase.Tables.Add(Me.tablecourse_code)
        Me.tables_caption = New s_captionDataTable()
        MyBase.Tables.Add(Me.tables_caption)
        Me.tables_message = New s_messageDataTable()
        MyBase.Tables.Add(Me.tables_message)
        Me.tablesession = New sessionDataTable()
        MyBase.Tables.Add(Me.tablesession)
        Me.tablezone = New zoneDataTable()
        MyBase.Tables.Add(Me.tablezone)
        Me.tableclient = New clientDataTable()
        MyBase.Tables.Add(Me.tableclient)
        Me.tablecourse = New courseDataTable()
        MyBase.Tables.Add(Me.tablecourse)
        Me.tablevenue = New venueDataTable()
        MyBase.Tables.Add(Me.tablevenue)
        Me.tablel_course_category = New l_course_categoryDataTable()
        MyBase.Tables.Add(Me.tablel_course_category)
        Me.tableitem = New itemDataTable()
        MyBase.Tables.Add(Me.tableitem)
        Me.tablel_course_client = New l_course_clientDataTable()
        MyBase.Tables.Add(Me.tablel_course_client)
        Me.tablel_schedule_client = New l_schedule_clientDataTable()
        MyBase.Tables.Add(Me.tablel_schedule_client)
        Me.tablecategory = New categoryDataTable()
        MyBase.Tables.Add(Me.tablecategory)
        Me.tableschedule = New scheduleDataTable()
        MyBase.Tables.Add(Me.tableschedule)
        Me.tablel_item_zone = New l_item_zoneDataTable()
        MyBase.Tables.Add(Me.tablel_item_zone)
        Me.tableinvoice = New invoiceDataTable()
        MyBase.Tables.Add(Me.tableinvoice)
        Me.tablel_item_client = New l_item_clientDataTable()
        MyBase.Tables.Add(Me.tablel_item_client)
        Me.tableclient_note = New client_noteDataTable()
        MyBase.Tables.Add(Me.tableclient_note)
        Me.tableACCOUNTING = New ACCOUNTINGDataTable()
        MyBase.Tables.Add(Me.tableACCOUNTING)
        Me.tabletransaction = New transactionDataTable()
        MyBase.Tables.Add(Me.tabletransaction)
        Me.tablesite = New siteDataTable()
        MyBase.Tables.Add(Me.tablesite)
        Me.relationFK_course_session = New Global.System.Data.DataRelation("FK_course_session", New Global.System.Data.DataColumn() {Me.tablesession.SESSION_IDColumn}, New Global.System.Data.DataColumn() {Me.tablecourse.SESSION_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_course_session)
        Me.relationFK_course_zone = New Global.System.Data.DataRelation("FK_course_zone", New Global.System.Data.DataColumn() {Me.tablezone.ZONE_IDColumn}, New Global.System.Data.DataColumn() {Me.tablecourse.ZONE_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_course_zone)
        Me.relationFK_course_venue = New Global.System.Data.DataRelation("FK_course_venue", New Global.System.Data.DataColumn() {Me.tablevenue.VENUE_IDColumn}, New Global.System.Data.DataColumn() {Me.tablecourse.VENUE_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_course_venue)
        Me.relationFK_l_course_category_course = New Global.System.Data.DataRelation("FK_l_course_category_course", New Global.System.Data.DataColumn() {Me.tablecourse.COURSE_IDColumn}, New Global.System.Data.DataColumn() {Me.tablel_course_category.COURSE_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_l_course_category_course)
        Me.relationFK_item_session = New Global.System.Data.DataRelation("FK_item_session", New Global.System.Data.DataColumn() {Me.tablesession.SESSION_IDColumn}, New Global.System.Data.DataColumn() {Me.tableitem.SESSION_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_item_session)
        Me.relationFK_l_course_client_client = New Global.System.Data.DataRelation("FK_l_course_client_client", New Global.System.Data.DataColumn() {Me.tableclient.CLIENT_IDColumn}, New Global.System.Data.DataColumn() {Me.tablel_course_client.CLIENT_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_l_course_client_client)
        Me.relationFK_l_course_client_course = New Global.System.Data.DataRelation("FK_l_course_client_course", New Global.System.Data.DataColumn() {Me.tablecourse.COURSE_IDColumn}, New Global.System.Data.DataColumn() {Me.tablel_course_client.COURSE_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_l_course_client_course)
        Me.relationFK_l_schedule_client_client = New Global.System.Data.DataRelation("FK_l_schedule_client_client", New Global.System.Data.DataColumn() {Me.tableclient.CLIENT_IDColumn}, New Global.System.Data.DataColumn() {Me.tablel_schedule_client.CLIENT_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_l_schedule_client_client)
        Me.relationFK_l_course_category_category = New Global.System.Data.DataRelation("FK_l_course_category_category", New Global.System.Data.DataColumn() {Me.tablecategory.CATEGORY_IDColumn}, New Global.System.Data.DataColumn() {Me.tablel_course_category.CATEGORY_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_l_course_category_category)
        Me.relationFK_l_schedule_client_schedule = New Global.System.Data.DataRelation("FK_l_schedule_client_schedule", New Global.System.Data.DataColumn() {Me.tableschedule.SCHEDULE_IDColumn}, New Global.System.Data.DataColumn() {Me.tablel_schedule_client.SCHEDULE_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_l_schedule_client_schedule)
        Me.relationFK_schedule_course = New Global.System.Data.DataRelation("FK_schedule_course", New Global.System.Data.DataColumn() {Me.tablecourse.COURSE_IDColumn}, New Global.System.Data.DataColumn() {Me.tableschedule.COURSE_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_schedule_course)
        Me.relationFK_item_zone_item = New Global.System.Data.DataRelation("FK_item_zone_item", New Global.System.Data.DataColumn() {Me.tableitem.ITEM_IDColumn}, New Global.System.Data.DataColumn() {Me.tablel_item_zone.item_idColumn}, false)
        Me.Relations.Add(Me.relationFK_item_zone_item)
        Me.relationFK_item_zone_zone = New Global.System.Data.DataRelation("FK_item_zone_zone", New Global.System.Data.DataColumn() {Me.tablezone.ZONE_IDColumn}, New Global.System.Data.DataColumn() {Me.tablel_item_zone.zone_idColumn}, false)
        Me.Relations.Add(Me.relationFK_item_zone_zone)
        Me.relationFK_invoice_client = New Global.System.Data.DataRelation("FK_invoice_client", New Global.System.Data.DataColumn() {Me.tableclient.CLIENT_IDColumn}, New Global.System.Data.DataColumn() {Me.tableinvoice.CLIENT_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_invoice_client)
        Me.relationFK_invoice_item = New Global.System.Data.DataRelation("FK_invoice_item", New Global.System.Data.DataColumn() {Me.tableitem.ITEM_IDColumn}, New Global.System.Data.DataColumn() {Me.tableinvoice.ITEM_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_invoice_item)
        Me.relationFK_l_item_client_client = New Global.System.Data.DataRelation("FK_l_item_client_client", New Global.System.Data.DataColumn() {Me.tableclient.CLIENT_IDColumn}, New Global.System.Data.DataColumn() {Me.tablel_item_client.CLIENT_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_l_item_client_client)
        Me.relationFK_l_item_client_invoice = New Global.System.Data.DataRelation("FK_l_item_client_invoice", New Global.System.Data.DataColumn() {Me.tableinvoice.INVOICE_IDColumn}, New Global.System.Data.DataColumn() {Me.tablel_item_client.INVOICE_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_l_item_client_invoice)
        Me.relationFK_l_item_client_item = New Global.System.Data.DataRelation("FK_l_item_client_item", New Global.System.Data.DataColumn() {Me.tableitem.ITEM_IDColumn}, New Global.System.Data.DataColumn() {Me.tablel_item_client.ITEM_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_l_item_client_item)
        Me.relationFK_client_note_client = New Global.System.Data.DataRelation("FK_client_note_client", New Global.System.Data.DataColumn() {Me.tableclient.CLIENT_IDColumn}, New Global.System.Data.DataColumn() {Me.tableclient_note.CLIENT_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_client_note_client)
        Me.relationFK_item_accounting = New Global.System.Data.DataRelation("FK_item_accounting", New Global.System.Data.DataColumn() {Me.tableACCOUNTING.ACCOUNTING_IDColumn}, New Global.System.Data.DataColumn() {Me.tableitem.ACCOUNTING_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_item_accounting)
        Me.relationFK_item_course = New Global.System.Data.DataRelation("FK_item_course", New Global.System.Data.DataColumn() {Me.tablecourse.COURSE_IDColumn}, New Global.System.Data.DataColumn() {Me.tableitem.COURSE_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_item_course)
        Me.relationFK_schedule_client = New Global.System.Data.DataRelation("FK_schedule_client", New Global.System.Data.DataColumn() {Me.tableclient.CLIENT_IDColumn}, New Global.System.Data.DataColumn() {Me.tableschedule.EMPLOYEE_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_schedule_client)
        Me.relationFK_transaction_client = New Global.System.Data.DataRelation("FK_transaction_client", New Global.System.Data.DataColumn() {Me.tableclient.CLIENT_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletransaction.CLIENT_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_transaction_client)
        Me.relationFK_transaction_invoice = New Global.System.Data.DataRelation("FK_transaction_invoice", New Global.System.Data.DataColumn() {Me.tableinvoice.INVOICE_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletransaction.INVOICE_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_transaction_invoice)
        Me.relationFK_l_course_client_item_client = New Global.System.Data.DataRelation("FK_l_course_client_item_client", New Global.System.Data.DataColumn() {Me.tablel_course_client.ITEM_CLIENT_IDColumn}, New Global.System.Data.DataColumn() {Me.tablel_item_client.ITEM_CLIENT_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_l_course_client_item_client)
        Me.relationFK_l_course_client_item_client1 = New Global.System.Data.DataRelation("FK_l_course_client_item_client1", New Global.System.Data.DataColumn() {Me.tablel_item_client.ITEM_CLIENT_IDColumn}, New Global.System.Data.DataColumn() {Me.tablel_course_client.ITEM_CLIENT_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_l_course_client_item_client1)
        Me.relationFK_l_schedule_client_item_client = New Global.System.Data.DataRelation("FK_l_schedule_client_item_client", New Global.System.Data.DataColumn() {Me.tablel_schedule_client.ITEM_CLIENT_IDColumn}, New Global.System.Data.DataColumn() {Me.tablel_item_client.ITEM_CLIENT_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_l_schedule_client_item_client)
        Me.relationFK_l_schedule_client_item_client1 = New Global.System.Data.DataRelation("FK_l_schedule_client_item_client1", New Global.System.Data.DataColumn() {Me.tablel_item_client.ITEM_CLIENT_IDColumn}, New Global.System.Data.DataColumn() {Me.tablel_schedule_client.ITEM_CLIENT_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_l_schedule_client_item_client1)
        Me.relationzone_site = New Global.System.Data.DataRelation("zone_site", New Global.System.Data.DataColumn() {Me.tablezone.SITE_IDColumn}, New Global.System.Data.DataColumn() {Me.tablesite.SITE_IDColumn}, false)
        Me.Relations.Add(Me.relationzone_site)
        Me.relationclient_site = New Global.System.Data.DataRelation("client_site", New Global.System.Data.DataColumn() {Me.tableclient.SITE_IDColumn}, New Global.System.Data.DataColumn() {Me.tablesite.SITE_IDColumn}, false)
        Me.Relations.Add(Me.relationclient_site)
        Me.relationcourse_site = New Global.System.Data.DataRelation("course_site", New Global.System.Data.DataColumn() {Me.tablecourse.SITE_IDColumn}, New Global.System.Data.DataColumn() {Me.tablesite.SITE_IDColumn}, false)
        Me.Relations.Add(Me.relationcourse_site)
        Me.relationcategory_site = New Global.System.Data.DataRelation("category_site", New Global.System.Data.DataColumn() {Me.tablecategory.SITE_IDColumn}, New Global.System.Data.DataColumn() {Me.tablesite.SITE_IDColumn}, false)
        Me.Relations.Add(Me.relationcategory_site)
        Me.relationitem_site = New Global.System.Data.DataRelation("item_site", New Global.System.Data.DataColumn() {Me.tableitem.SITE_IDColumn}, New Global.System.Data.DataColumn() {Me.tablesite.SITE_IDColumn}, false)
        Me.Relations.Add(Me.relationitem_site)
        Me.relationFK_course_site = New Global.System.Data.DataRelation("FK_course_site", New Global.System.Data.DataColumn() {Me.tablesite.SITE_IDColumn}, New Global.System.Data.DataColumn() {Me.tablecourse.SITE_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_course_site)
        Me.relationFK_client_site = New Global.System.Data.DataRelation("FK_client_site", New Global.System.Data.DataColumn() {Me.tablesite.SITE_IDColumn}, New Global.System.Data.DataColumn() {Me.tableclient.SITE_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_client_site)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecourse_code() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializes_caption() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializes_message() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesession() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializezone() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeclient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecourse() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevenue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializel_course_category() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeitem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializel_course_client() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializel_schedule_client() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecategory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeschedule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializel_item_zone() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeinvoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializel_item_client() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeclient_note() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeACCOUNTING() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetransaction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesite() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
End Namespace
