Option Strict Off
Option Explicit On

Namespace CoursE
Partial Public Class coursedata
    Inherits Global.System.Data.DataSet
    
    Partial Public Class courseDataTable
        Inherits Global.System.Data.TypedTableBase(Of courseRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event courseRowDeleted As courseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddcourseRow(ByVal row As courseRow)
            ' The row must be detached and must have been created by this table, for example with
            ' NewcourseRow. A row that already belongs to a table is refused with an exception.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddcourseRow( _
                    ByVal COURSE_CODE As String,  _
                    ByVal COURSE_DESCRIPTION As String,  _
                    ByVal parentsiteRowByFK_course_site As siteRow,  _
                    ByVal parentzoneRowByFK_course_zone As zoneRow,  _
                    ByVal parentvenueRowByFK_course_venue As venueRow,  _
                    ByVal EMPLOYEE_ID As Long,  _
                    ByVal COURSE_D_O_W As Integer,  _
                    ByVal COURSE_START_HOUR As Global.System.TimeSpan,  _
                    ByVal COURSE_END_HOUR As Global.System.TimeSpan,  _
                    ByVal COURSE_IS_ITEM As Boolean,  _
                    ByVal COURSE_NOTE As String,  _
                    ByVal COURSE_LAST_MODIFICATION_DATE As Date,  _
                    ByVal parentsessionRowByFK_course_session As sessionRow,  _
                    ByVal COURSE_CODE_ID As Long,  _
                    ByVal COURSE_ACTIVE As UInteger,  _
                    ByVal COURSE_IS_MULTIPASS As Boolean,  _
                    ByVal COURSE_DATE_START As Date,  _
                    ByVal COURSE_SESSION_COUNT As Short,  _
                    ByVal COURSE_POINT As Short,  _
                    ByVal COURSE_IS_LATE_PENALTY As Boolean,  _
                    ByVal COURSE_MAX_INSCRIPTION As Short,  _
                    ByVal CATEGORY_LIST As String,  _
                    ByVal INSCRIPTION_COUNT As Integer,  _
                    ByVal EMPLOYEE_NAME As String,  _
                    ByVal VENUE_NAME As String,  _
                    ByVal ZONE_NAME As String) As courseRow
            ' The cast works because NewRowFromBuilder makes every new row a courseRow.
            Dim rowcourseRow As courseRow = CType(Me.NewRow,courseRow)
            ' The entries follow the column order built in InitClass: 0 is COURSE_ID, 3 SITE_ID, 4
            ' ZONE_ID, 5 VENUE_ID and 13 SESSION_ID. Adding, removing or reordering a column there
            ' shifts these indexes, and the index assignments below would then write into the
            ' wrong columns. A Nothing entry leaves the column's current value in place when the
            ' array is assigned. So COURSE_ID keeps its auto-increment value, and a missing parent
            ' leaves that key column null.
            Dim columnValuesArray() As Object = New Object() {Nothing, COURSE_CODE, COURSE_DESCRIPTION, Nothing, Nothing, Nothing, EMPLOYEE_ID, COURSE_D_O_W, COURSE_START_HOUR, COURSE_END_HOUR, COURSE_IS_ITEM, COURSE_NOTE, COURSE_LAST_MODIFICATION_DATE, Nothing, COURSE_CODE_ID, COURSE_ACTIVE, COURSE_IS_MULTIPASS, COURSE_DATE_START, COURSE_SESSION_COUNT, COURSE_POINT, COURSE_IS_LATE_PENALTY, COURSE_MAX_INSCRIPTION, CATEGORY_LIST, INSCRIPTION_COUNT, EMPLOYEE_NAME, VENUE_NAME, ZONE_NAME}
            If (Not (parentsiteRowByFK_course_site) Is Nothing) Then
                ' Only the parent row's first column is copied, so the value stored as SITE_ID
                ' depends on the column order of the site table.
                columnValuesArray(3) = parentsiteRowByFK_course_site(0)
            End If
            If (Not (parentzoneRowByFK_course_zone) Is Nothing) Then
                columnValuesArray(4) = parentzoneRowByFK_course_zone(0)
            End If
            If (Not (parentvenueRowByFK_course_venue) Is Nothing) Then
                columnValuesArray(5) = parentvenueRowByFK_course_venue(0)
            End If
            If (Not (parentsessionRowByFK_course_session) Is Nothing) Then
                columnValuesArray(13) = parentsessionRowByFK_course_session(0)
            End If
            ' ItemArray is set while the row is still detached. If a value can't be converted to
            ' its column type, the call fails before anything reaches the table.
            rowcourseRow.ItemArray = columnValuesArray
            ' Add checks the COURSE_ID primary key and the not-null columns, and raises the
            ' changing and changed events with the Add action. A failure here leaves the row out
            ' of the table.
            Me.Rows.Add(rowcourseRow)
            Return rowcourseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCOURSE_ID(ByVal COURSE_ID As Long) As courseRow
            ' This returns Nothing when no row has that COURSE_ID.
            Return CType(Me.Rows.Find(New Object() {COURSE_ID}),courseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As courseDataTable = CType(MyBase.Clone,courseDataTable)
            ' MyBase.Clone creates the new table through CreateInstance. InitVars then looks the
            ' columns up by name in the clone, so the clone's typed fields point to its own
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone and Copy in the base class call this, so a copy is again a courseDataTable and
            ' not a plain DataTable.
            Return New courseDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Looking up a name that isn't in the collection returns Nothing rather than throwing.
            ' A renamed column would leave its field Nothing without any error here.
            Me.columnCOURSE_ID = MyBase.Columns("COURSE_ID")
            Me.columnCOURSE_CODE = MyBase.Columns("COURSE_CODE")
            Me.columnCOURSE_DESCRIPTION = MyBase.Columns("COURSE_DESCRIPTION")
            Me.columnSITE_ID = MyBase.Columns("SITE_ID")
            Me.columnZONE_ID = MyBase.Columns("ZONE_ID")
            Me.columnVENUE_ID = MyBase.Columns("VENUE_ID")
            Me.columnEMPLOYEE_ID = MyBase.Columns("EMPLOYEE_ID")
            Me.columnCOURSE_D_O_W = MyBase.Columns("COURSE_D_O_W")
            Me.columnCOURSE_START_HOUR = MyBase.Columns("COURSE_START_HOUR")
            Me.columnCOURSE_END_HOUR = MyBase.Columns("COURSE_END_HOUR")
            Me.columnCOURSE_IS_ITEM = MyBase.Columns("COURSE_IS_ITEM")
            Me.columnCOURSE_NOTE = MyBase.Columns("COURSE_NOTE")
            Me.columnCOURSE_LAST_MODIFICATION_DATE = MyBase.Columns("COURSE_LAST_MODIFICATION_DATE")
            Me.columnSESSION_ID = MyBase.Columns("SESSION_ID")
            Me.columnCOURSE_CODE_ID = MyBase.Columns("COURSE_CODE_ID")
            Me.columnCOURSE_ACTIVE = MyBase.Columns("COURSE_ACTIVE")
            Me.columnCOURSE_IS_MULTIPASS = MyBase.Columns("COURSE_IS_MULTIPASS")
            Me.columnCOURSE_DATE_START = MyBase.Columns("COURSE_DATE_START")
            Me.columnCOURSE_SESSION_COUNT = MyBase.Columns("COURSE_SESSION_COUNT")
            Me.columnCOURSE_POINT = MyBase.Columns("COURSE_POINT")
            Me.columnCOURSE_IS_LATE_PENALTY = MyBase.Columns("COURSE_IS_LATE_PENALTY")
            Me.columnCOURSE_MAX_INSCRIPTION = MyBase.Columns("COURSE_MAX_INSCRIPTION")
            Me.columnCATEGORY_LIST = MyBase.Columns("CATEGORY_LIST")
            Me.columnINSCRIPTION_COUNT = MyBase.Columns("INSCRIPTION_COUNT")
            Me.columnEMPLOYEE_NAME = MyBase.Columns("EMPLOYEE_NAME")
            Me.columnVENUE_NAME = MyBase.Columns("VENUE_NAME")
            Me.columnZONE_NAME = MyBase.Columns("ZONE_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Add calls sets each column's ordinal, which the value array in
            ' AddcourseRow depends on.
            Me.columnCOURSE_ID = New Global.System.Data.DataColumn("COURSE_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_ID)
            Me.columnCOURSE_CODE = New Global.System.Data.DataColumn("COURSE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_CODE)
            Me.columnCOURSE_DESCRIPTION = New Global.System.Data.DataColumn("COURSE_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_DESCRIPTION)
            Me.columnSITE_ID = New Global.System.Data.DataColumn("SITE_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITE_ID)
            Me.columnZONE_ID = New Global.System.Data.DataColumn("ZONE_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZONE_ID)
            Me.columnVENUE_ID = New Global.System.Data.DataColumn("VENUE_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENUE_ID)
            Me.columnEMPLOYEE_ID = New Global.System.Data.DataColumn("EMPLOYEE_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPLOYEE_ID)
            Me.columnCOURSE_D_O_W = New Global.System.Data.DataColumn("COURSE_D_O_W", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_D_O_W)
            Me.columnCOURSE_START_HOUR = New Global.System.Data.DataColumn("COURSE_START_HOUR", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_START_HOUR)
            Me.columnCOURSE_END_HOUR = New Global.System.Data.DataColumn("COURSE_END_HOUR", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_END_HOUR)
            Me.columnCOURSE_IS_ITEM = New Global.System.Data.DataColumn("COURSE_IS_ITEM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_IS_ITEM)
            Me.columnCOURSE_NOTE = New Global.System.Data.DataColumn("COURSE_NOTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_NOTE)
            Me.columnCOURSE_LAST_MODIFICATION_DATE = New Global.System.Data.DataColumn("COURSE_LAST_MODIFICATION_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_LAST_MODIFICATION_DATE)
            Me.columnSESSION_ID = New Global.System.Data.DataColumn("SESSION_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSESSION_ID)
            Me.columnCOURSE_CODE_ID = New Global.System.Data.DataColumn("COURSE_CODE_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_CODE_ID)
            Me.columnCOURSE_ACTIVE = New Global.System.Data.DataColumn("COURSE_ACTIVE", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_ACTIVE)
            Me.columnCOURSE_IS_MULTIPASS = New Global.System.Data.DataColumn("COURSE_IS_MULTIPASS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_IS_MULTIPASS)
            Me.columnCOURSE_DATE_START = New Global.System.Data.DataColumn("COURSE_DATE_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_DATE_START)
            Me.columnCOURSE_SESSION_COUNT = New Global.System.Data.DataColumn("COURSE_SESSION_COUNT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_SESSION_COUNT)
            Me.columnCOURSE_POINT = New Global.System.Data.DataColumn("COURSE_POINT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_POINT)
            Me.columnCOURSE_IS_LATE_PENALTY = New Global.System.Data.DataColumn("COURSE_IS_LATE_PENALTY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_IS_LATE_PENALTY)
            Me.columnCOURSE_MAX_INSCRIPTION = New Global.System.Data.DataColumn("COURSE_MAX_INSCRIPTION", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSE_MAX_INSCRIPTION)
            Me.columnCATEGORY_LIST = New Global.System.Data.DataColumn("CATEGORY_LIST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY_LIST)
            Me.columnINSCRIPTION_COUNT = New Global.System.Data.DataColumn("INSCRIPTION_COUNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSCRIPTION_COUNT)
            Me.columnEMPLOYEE_NAME = New Global.System.Data.DataColumn("EMPLOYEE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPLOYEE_NAME)
            Me.columnVENUE_NAME = New Global.System.Data.DataColumn("VENUE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENUE_NAME)
            Me.columnZONE_NAME = New Global.System.Data.DataColumn("ZONE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZONE_NAME)
            ' The last argument makes COURSE_ID the primary key. FindByCOURSE_ID relies on this,
            ' because Rows.Find needs a primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCOURSE_ID}, true))
            Me.columnCOURSE_ID.AutoIncrement = true
            ' Seed and step are both -1, so rows created here get COURSE_ID -1, -2, -3 and so on.
            ' These stay apart from keys loaded from the database as long as those keys are
            ' positive.
            Me.columnCOURSE_ID.AutoIncrementSeed = -1
            Me.columnCOURSE_ID.AutoIncrementStep = -1
            Me.columnCOURSE_ID.AllowDBNull = false
            Me.columnCOURSE_ID.Unique = true
            ' COURSE_CODE, COURSE_DESCRIPTION and the other columns marked here can't be null when
            ' a row is added. SITE_ID, ZONE_ID, VENUE_ID, SESSION_ID, EMPLOYEE_ID, COURSE_CODE_ID,
            ' COURSE_NOTE, CATEGORY_LIST, INSCRIPTION_COUNT and the three name columns may be
            ' null.
            Me.columnCOURSE_CODE.AllowDBNull = false
            ' A string longer than MaxLength is rejected with an exception when it is assigned.
            Me.columnCOURSE_CODE.MaxLength = 255
            Me.columnCOURSE_DESCRIPTION.AllowDBNull = false
            Me.columnCOURSE_DESCRIPTION.MaxLength = 65535
            Me.columnCOURSE_D_O_W.AllowDBNull = false
            Me.columnCOURSE_START_HOUR.AllowDBNull = false
            Me.columnCOURSE_END_HOUR.AllowDBNull = false
            Me.columnCOURSE_IS_ITEM.AllowDBNull = false
            Me.columnCOURSE_NOTE.MaxLength = 65535
            Me.columnCOURSE_LAST_MODIFICATION_DATE.AllowDBNull = false
            Me.columnCOURSE_ACTIVE.AllowDBNull = false
            ' A row from NewcourseRow starts with COURSE_ACTIVE set to 1. AddcourseRow always
            ' passes its own value, so this default never applies to rows added through it.
            Me.columnCOURSE_ACTIVE.DefaultValue = CType(1,UInteger)
            Me.columnCOURSE_IS_MULTIPASS.AllowDBNull = false
            Me.columnCOURSE_DATE_START.AllowDBNull = false
            Me.columnCOURSE_SESSION_COUNT.AllowDBNull = false
            Me.columnCOURSE_POINT.AllowDBNull = false
            Me.columnCOURSE_IS_LATE_PENALTY.AllowDBNull = false
            Me.columnCOURSE_MAX_INSCRIPTION.AllowDBNull = false
            Me.columnCATEGORY_LIST.MaxLength = 65535
            ' EMPLOYEE_NAME, VENUE_NAME and ZONE_NAME hold at most 50 characters each.
            Me.columnEMPLOYEE_NAME.MaxLength = 50
            Me.columnVENUE_NAME.MaxLength = 50
            Me.columnZONE_NAME.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewcourseRow() As courseRow
            ' The returned row is detached. It stays out of the table until it is passed to
            ' AddcourseRow.
            Return CType(Me.NewRow,courseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override is what makes NewRow and every loaded row a courseRow, so the casts in
            ' this class depend on it.
            Return New courseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(courseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base handler runs first, so listeners on the untyped RowChanged event are
            ' notified before listeners on the typed event.
            RaiseEvent courseRowChanged(Me, New courseRowChangeEvent(CType(e.Row,courseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent courseRowChanging(Me, New courseRowChangeEvent(CType(e.Row,courseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Here the row is already in the Deleted state. A handler that reads its current
            ' values gets DeletedRowInaccessibleException, so only the original version can be
            ' read.
            RaiseEvent courseRowDeleted(Me, New courseRowChangeEvent(CType(e.Row,courseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' This runs before the deletion, while the row's values can still be read.
            RaiseEvent courseRowDeleting(Me, New courseRowChangeEvent(CType(e.Row,courseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovecourseRow(ByVal row As courseRow)
            ' Remove takes the row out of the table at once. Unlike Delete, it leaves no pending
            ' deletion for a later database update to apply.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' This is the XML schema provider for the table. It describes the table as any number
            ' of XML Schema elements followed by one diffgram element. Two fixed attributes name
            ' the dataset namespace and the table type, so a reader can rebuild the typed table.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As coursedata = New coursedata()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue in MaxOccurs stands for an unbounded count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required. No MaxOccurs is set, so it keeps
            ' its default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "courseDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added to xs only if no schema already there under the same
            ' target namespace serializes to the same bytes. This keeps repeated calls from adding
            ' it twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' One stream is reused for each candidate schema, so it is emptied before
                        ' every write.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different byte length are passed over without a byte
                        ' comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The empty loop body is intended. The condition both reads the next
                            ' byte and stops at the first differing byte or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs when the loop returns early, so both streams are
                    ' closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when xs has no schema for the target namespace or none of its
            ' schemas compared equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class venueDataTable
        Inherits Global.System.Data.TypedTableBase(Of venueRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name must stay "venue" for it to match the venue element in the dataset
            ' schema and in serialized data.
            Me.TableName = "venue"
            ' InitClass runs between BeginInit and EndInit, so the table counts as initializing
            ' while its columns and constraints are set up.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The table must belong to a DataSet, or reading table.DataSet here fails. A setting
            ' is copied only when it differs from the dataset's, so otherwise the table keeps
            ' following the dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' binds the typed fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENUE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENUE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENUE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENUE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENUE_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENUE_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENUE_ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENUE_ADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENUE_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENUE_URL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENUE_ACTIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENUE_ACTIVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SITE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENUE_LAST_MODIFICATION_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENUE_LAST_MODIFICATION_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The count includes rows marked deleted whose changes haven't been accepted yet.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As venueRow
            Get
                ' An index outside 0 to Count - 1 throws, and it does not return Nothing.
                Return CType(Me.Rows(index),venueRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event venueRowChanging As venueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event venueRowChanged As venueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event venueRowDeleting As venueRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
