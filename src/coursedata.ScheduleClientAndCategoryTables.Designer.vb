Option Strict Off
Option Explicit On

Namespace CoursE
Partial Public Class coursedata
    Inherits Global.System.Data.DataSet
    
    Partial Public Class l_schedule_clientDataTable
        Inherits Global.System.Data.TypedTableBase(Of l_schedule_clientRow)
        
        Private columnSCHEDULE_CLIENT_ID As Global.System.Data.DataColumn
        
        Private columnSCHEDULE_ID As Global.System.Data.DataColumn
        
        Private columnCLIENT_ID As Global.System.Data.DataColumn
        
        Private columnSCHEDULE_CLIENT_STATUS As Global.System.Data.DataColumn
        
        Private columnSCHEDULE_CLIENT_LAST_MODIFICATION_DATE As Global.System.Data.DataColumn
        
        Private columnSCHEDULE_CLIENT_TYPE As Global.System.Data.DataColumn
        
        Private columnITEM_CLIENT_ID As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event l_schedule_clientRowChanging As l_schedule_clientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event l_schedule_clientRowChanged As l_schedule_clientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event l_schedule_clientRowDeleting As l_schedule_clientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event l_schedule_clientRowDeleted As l_schedule_clientRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addl_schedule_clientRow(ByVal row As l_schedule_clientRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addl_schedule_clientRow(ByVal parentscheduleRowByFK_l_schedule_client_schedule As scheduleRow, ByVal parentclientRowByFK_l_schedule_client_client As clientRow, ByVal SCHEDULE_CLIENT_STATUS As Integer, ByVal SCHEDULE_CLIENT_LAST_MODIFICATION_DATE As Date, ByVal SCHEDULE_CLIENT_TYPE As Integer, ByVal parentl_item_clientRowByFK_l_schedule_client_item_client1 As l_item_clientRow) As l_schedule_clientRow
            Dim rowl_schedule_clientRow As l_schedule_clientRow = CType(Me.NewRow,l_schedule_clientRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, SCHEDULE_CLIENT_STATUS, SCHEDULE_CLIENT_LAST_MODIFICATION_DATE, SCHEDULE_CLIENT_TYPE, Nothing}
            If (Not (parentscheduleRowByFK_l_schedule_client_schedule) Is Nothing) Then
                columnValuesArray(1) = parentscheduleRowByFK_l_schedule_client_schedule(0)
            End If
            If (Not (parentclientRowByFK_l_schedule_client_client) Is Nothing) Then
                columnValuesArray(2) = parentclientRowByFK_l_schedule_client_client(0)
            End If
            If (Not (parentl_item_clientRowByFK_l_schedule_client_item_client1) Is Nothing) Then
                columnValuesArray(6) = parentl_item_clientRowByFK_l_schedule_client_item_client1(0)
            End If
            rowl_schedule_clientRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowl_schedule_clientRow)
            Return rowl_schedule_clientRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySCHEDULE_CLIENT_ID(ByVal SCHEDULE_CLIENT_ID As Long) As l_schedule_clientRow
            Return CType(Me.Rows.Find(New Object() {SCHEDULE_CLIENT_ID}),l_schedule_clientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As l_schedule_clientDataTable = CType(MyBase.Clone,l_schedule_clientDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New l_schedule_clientDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSCHEDULE_CLIENT_ID = MyBase.Columns("SCHEDULE_CLIENT_ID")
            Me.columnSCHEDULE_ID = MyBase.Columns("SCHEDULE_ID")
            Me.columnCLIENT_ID = MyBase.Columns("CLIENT_ID")
            Me.columnSCHEDULE_CLIENT_STATUS = MyBase.Columns("SCHEDULE_CLIENT_STATUS")
            Me.columnSCHEDULE_CLIENT_LAST_MODIFICATION_DATE = MyBase.Columns("SCHEDULE_CLIENT_LAST_MODIFICATION_DATE")
            Me.columnSCHEDULE_CLIENT_TYPE = MyBase.Columns("SCHEDULE_CLIENT_TYPE")
            Me.columnITEM_CLIENT_ID = MyBase.Columns("ITEM_CLIENT_ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSCHEDULE_CLIENT_ID = New Global.System.Data.DataColumn("SCHEDULE_CLIENT_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCHEDULE_CLIENT_ID)
            Me.columnSCHEDULE_ID = New Global.System.Data.DataColumn("SCHEDULE_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCHEDULE_ID)
            Me.columnCLIENT_ID = New Global.System.Data.DataColumn("CLIENT_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_ID)
            Me.columnSCHEDULE_CLIENT_STATUS = New Global.System.Data.DataColumn("SCHEDULE_CLIENT_STATUS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCHEDULE_CLIENT_STATUS)
            Me.columnSCHEDULE_CLIENT_LAST_MODIFICATION_DATE = New Global.System.Data.DataColumn("SCHEDULE_CLIENT_LAST_MODIFICATION_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCHEDULE_CLIENT_LAST_MODIFICATION_DATE)
            Me.columnSCHEDULE_CLIENT_TYPE = New Global.System.Data.DataColumn("SCHEDULE_CLIENT_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCHEDULE_CLIENT_TYPE)
            Me.columnITEM_CLIENT_ID = New Global.System.Data.DataColumn("ITEM_CLIENT_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_CLIENT_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSCHEDULE_CLIENT_ID}, true))
            Me.columnSCHEDULE_CLIENT_ID.AutoIncrement = true
            Me.columnSCHEDULE_CLIENT_ID.AutoIncrementSeed = -1
            Me.columnSCHEDULE_CLIENT_ID.AutoIncrementStep = -1
            Me.columnSCHEDULE_CLIENT_ID.AllowDBNull = false
            Me.columnSCHEDULE_CLIENT_ID.Unique = true
            Me.columnSCHEDULE_ID.AllowDBNull = false
            Me.columnCLIENT_ID.AllowDBNull = false
            Me.columnSCHEDULE_CLIENT_STATUS.AllowDBNull = false
            Me.columnSCHEDULE_CLIENT_LAST_MODIFICATION_DATE.AllowDBNull = false
            Me.columnSCHEDULE_CLIENT_TYPE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newl_schedule_clientRow() As l_schedule_clientRow
            Return CType(Me.NewRow,l_schedule_clientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New l_schedule_clientRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(l_schedule_clientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent l_schedule_clientRowChanged(Me, New l_schedule_clientRowChangeEvent(CType(e.Row,l_schedule_clientRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent l_schedule_clientRowChanging(Me, New l_schedule_clientRowChangeEvent(CType(e.Row,l_schedule_clientRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent l_schedule_clientRowDeleted(Me, New l_schedule_clientRowChangeEvent(CType(e.Row,l_schedule_clientRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent l_schedule_clientRowDeleting(Me, New l_schedule_clientRowChangeEvent(CType(e.Row,l_schedule_clientRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removel_schedule_clientRow(ByVal row As l_schedule_clientRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As coursedata = New coursedata()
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
            attribute2.FixedValue = "l_schedule_clientDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class categoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of categoryRow)
        
        Private columnCATEGORY_ID As Global.System.Data.DataColumn
        
        Private columnCATEGORY_CODE As Global.System.Data.DataColumn
        
        Private columnCATEGORY_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnCATEGORY_ACTIVE As Global.System.Data.DataColumn
        
        Private columnSITE_ID As Global.System.Data.DataColumn
        
        Private columnCATEGORY_LAST_MODIFICATION_DATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "category"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CATEGORY_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORY_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CATEGORY_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORY_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CATEGORY_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORY_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CATEGORY_ACTIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORY_ACTIVE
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
        Public ReadOnly Property CATEGORY_LAST_MODIFICATION_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORY_LAST_MODIFICATION_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As categoryRow
            Get
                Return CType(Me.Rows(index),categoryRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event categoryRowChanging As categoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event categoryRowChanged As categoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event categoryRowDeleting As categoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event categoryRowDeleted As categoryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddcategoryRow(ByVal row As categoryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddcategoryRow(ByVal CATEGORY_CODE As String, ByVal CATEGORY_DESCRIPTION As String, ByVal CATEGORY_ACTIVE As Boolean, ByVal SITE_ID As Long, ByVal CATEGORY_LAST_MODIFICATION_DATE As Date) As categoryRow
            Dim rowcategoryRow As categoryRow = CType(Me.NewRow,categoryRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CATEGORY_CODE, CATEGORY_DESCRIPTION, CATEGORY_ACTIVE, SITE_ID, CATEGORY_LAST_MODIFICATION_DATE}
            rowcategoryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcategoryRow)
            Return rowcategoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCATEGORY_ID(ByVal CATEGORY_ID As Long) As categoryRow
            Return CType(Me.Rows.Find(New Object() {CATEGORY_ID}),categoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As categoryDataTable = CType(MyBase.Clone,categoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New categoryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCATEGORY_ID = MyBase.Columns("CATEGORY_ID")
            Me.columnCATEGORY_CODE = MyBase.Columns("CATEGORY_CODE")
            Me.columnCATEGORY_DESCRIPTION = MyBase.Columns("CATEGORY_DESCRIPTION")
            Me.columnCATEGORY_ACTIVE = MyBase.Columns("CATEGORY_ACTIVE")
            Me.columnSITE_ID = MyBase.Columns("SITE_ID")
            Me.columnCATEGORY_LAST_MODIFICATION_DATE = MyBase.Columns("CATEGORY_LAST_MODIFICATION_DATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCATEGORY_ID = New Global.System.Data.DataColumn("CATEGORY_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY_ID)
            Me.columnCATEGORY_CODE = New Global.System.Data.DataColumn("CATEGORY_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY_CODE)
            Me.columnCATEGORY_DESCRIPTION = New Global.System.Data.DataColumn("CATEGORY_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY_DESCRIPTION)
            Me.columnCATEGORY_ACTIVE = New Global.System.Data.DataColumn("CATEGORY_ACTIVE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY_ACTIVE)
            Me.columnSITE_ID = New Global.System.Data.DataColumn("SITE_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITE_ID)
            Me.columnCATEGORY_LAST_MODIFICATION_DATE = New Global.System.Data.DataColumn("CATEGORY_LAST_MODIFICATION_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY_LAST_MODIFICATION_DATE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCATEGORY_ID}, true))
            Me.columnCATEGORY_ID.AutoIncrement = true
            Me.columnCATEGORY_ID.AutoIncrementSeed = -1
            Me.columnCATEGORY_ID.AutoIncrementStep = -1
            Me.columnCATEGORY_ID.AllowDBNull = false
            Me.columnCATEGORY_ID.Unique = true
            Me.columnCATEGORY_CODE.AllowDBNull = false
            Me.columnCATEGORY_CODE.MaxLength = 255
            Me.columnCATEGORY_DESCRIPTION.MaxLength = 65535
            Me.columnCATEGORY_ACTIVE.AllowDBNull = false
            Me.columnSITE_ID.AllowDBNull = false
            Me.columnCATEGORY_LAST_MODIFICATION_DATE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewcategoryRow() As categoryRow
            Return CType(Me.NewRow,categoryRow)
        End Function
        
    End Class
    
End Class
End Namespace
