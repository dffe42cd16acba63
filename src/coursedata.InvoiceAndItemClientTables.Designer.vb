Option Strict Off
Option Explicit On

Namespace CoursE
Partial Public Class coursedata
    Inherits Global.System.Data.DataSet
    
    Partial Public Class invoiceDataTable
        Inherits Global.System.Data.TypedTableBase(Of invoiceRow)
        
        Private columnINVOICE_ID As Global.System.Data.DataColumn
        
        Private columnINVOICE_NUMBER As Global.System.Data.DataColumn
        
        Private columnINVOICE_DATE As Global.System.Data.DataColumn
        
        Private columnINVOICE_CREATION_DATE As Global.System.Data.DataColumn
        
        Private columnINVOICE_LAST_MODIFICATION_DATE As Global.System.Data.DataColumn
        
        Private columnCLIENT_ID As Global.System.Data.DataColumn
        
        Private columnITEM_ID As Global.System.Data.DataColumn
        
        Private columnINVOICE_ITEM_MANUAL As Global.System.Data.DataColumn
        
        Private columnINVOICE_ITEM_PRICE As Global.System.Data.DataColumn
        
        Private columnINVOICE_STATUS As Global.System.Data.DataColumn
        
        Private columnINVOICE_SUBTOTAL As Global.System.Data.DataColumn
        
        Private columnINVOICE_TAX_1 As Global.System.Data.DataColumn
        
        Private columnINVOICE_TAX_2 As Global.System.Data.DataColumn
        
        Private columnINVOICE_TOTAL As Global.System.Data.DataColumn
        
        Private columnINVOICE_REBATE_AMOUNT As Global.System.Data.DataColumn
        
        Private columnINVOICE_REBATE_TYPE As Global.System.Data.DataColumn
        
        Private columnINVOICE_POINT As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event invoiceRowChanging As invoiceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event invoiceRowChanged As invoiceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event invoiceRowDeleting As invoiceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event invoiceRowDeleted As invoiceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddinvoiceRow(ByVal row As invoiceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddinvoiceRow(ByVal INVOICE_NUMBER As String, ByVal INVOICE_DATE As Date, ByVal INVOICE_CREATION_DATE As Date, ByVal INVOICE_LAST_MODIFICATION_DATE As Date, ByVal parentclientRowByFK_invoice_client As clientRow, ByVal parentitemRowByFK_invoice_item As itemRow, ByVal INVOICE_ITEM_MANUAL As String, ByVal INVOICE_ITEM_PRICE As Decimal, ByVal INVOICE_STATUS As Integer, ByVal INVOICE_SUBTOTAL As Decimal, ByVal INVOICE_TAX_1 As Decimal, ByVal INVOICE_TAX_2 As Decimal, ByVal INVOICE_TOTAL As Decimal, ByVal INVOICE_REBATE_AMOUNT As Decimal, ByVal INVOICE_REBATE_TYPE As Byte, ByVal INVOICE_POINT As UInteger) As invoiceRow
            Dim rowinvoiceRow As invoiceRow = CType(Me.NewRow,invoiceRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, INVOICE_NUMBER, INVOICE_DATE, INVOICE_CREATION_DATE, INVOICE_LAST_MODIFICATION_DATE, Nothing, Nothing, INVOICE_ITEM_MANUAL, INVOICE_ITEM_PRICE, INVOICE_STATUS, INVOICE_SUBTOTAL, INVOICE_TAX_1, INVOICE_TAX_2, INVOICE_TOTAL, INVOICE_REBATE_AMOUNT, INVOICE_REBATE_TYPE, INVOICE_POINT}
            If (Not (parentclientRowByFK_invoice_client) Is Nothing) Then
                columnValuesArray(5) = parentclientRowByFK_invoice_client(0)
            End If
            If (Not (parentitemRowByFK_invoice_item) Is Nothing) Then
                columnValuesArray(6) = parentitemRowByFK_invoice_item(0)
            End If
            rowinvoiceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowinvoiceRow)
            Return rowinvoiceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByINVOICE_ID(ByVal INVOICE_ID As Long) As invoiceRow
            Return CType(Me.Rows.Find(New Object() {INVOICE_ID}),invoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As invoiceDataTable = CType(MyBase.Clone,invoiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New invoiceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnINVOICE_ID = MyBase.Columns("INVOICE_ID")
            Me.columnINVOICE_NUMBER = MyBase.Columns("INVOICE_NUMBER")
            Me.columnINVOICE_DATE = MyBase.Columns("INVOICE_DATE")
            Me.columnINVOICE_CREATION_DATE = MyBase.Columns("INVOICE_CREATION_DATE")
            Me.columnINVOICE_LAST_MODIFICATION_DATE = MyBase.Columns("INVOICE_LAST_MODIFICATION_DATE")
            Me.columnCLIENT_ID = MyBase.Columns("CLIENT_ID")
            Me.columnITEM_ID = MyBase.Columns("ITEM_ID")
            Me.columnINVOICE_ITEM_MANUAL = MyBase.Columns("INVOICE_ITEM_MANUAL")
            Me.columnINVOICE_ITEM_PRICE = MyBase.Columns("INVOICE_ITEM_PRICE")
            Me.columnINVOICE_STATUS = MyBase.Columns("INVOICE_STATUS")
            Me.columnINVOICE_SUBTOTAL = MyBase.Columns("INVOICE_SUBTOTAL")
            Me.columnINVOICE_TAX_1 = MyBase.Columns("INVOICE_TAX_1")
            Me.columnINVOICE_TAX_2 = MyBase.Columns("INVOICE_TAX_2")
            Me.columnINVOICE_TOTAL = MyBase.Columns("INVOICE_TOTAL")
            Me.columnINVOICE_REBATE_AMOUNT = MyBase.Columns("INVOICE_REBATE_AMOUNT")
            Me.columnINVOICE_REBATE_TYPE = MyBase.Columns("INVOICE_REBATE_TYPE")
            Me.columnINVOICE_POINT = MyBase.Columns("INVOICE_POINT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnINVOICE_ID = New Global.System.Data.DataColumn("INVOICE_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_ID)
            Me.columnINVOICE_NUMBER = New Global.System.Data.DataColumn("INVOICE_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_NUMBER)
            Me.columnINVOICE_DATE = New Global.System.Data.DataColumn("INVOICE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_DATE)
            Me.columnINVOICE_CREATION_DATE = New Global.System.Data.DataColumn("INVOICE_CREATION_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_CREATION_DATE)
            Me.columnINVOICE_LAST_MODIFICATION_DATE = New Global.System.Data.DataColumn("INVOICE_LAST_MODIFICATION_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_LAST_MODIFICATION_DATE)
            Me.columnCLIENT_ID = New Global.System.Data.DataColumn("CLIENT_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_ID)
            Me.columnITEM_ID = New Global.System.Data.DataColumn("ITEM_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_ID)
            Me.columnINVOICE_ITEM_MANUAL = New Global.System.Data.DataColumn("INVOICE_ITEM_MANUAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_ITEM_MANUAL)
            Me.columnINVOICE_ITEM_PRICE = New Global.System.Data.DataColumn("INVOICE_ITEM_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_ITEM_PRICE)
            Me.columnINVOICE_STATUS = New Global.System.Data.DataColumn("INVOICE_STATUS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_STATUS)
            Me.columnINVOICE_SUBTOTAL = New Global.System.Data.DataColumn("INVOICE_SUBTOTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_SUBTOTAL)
            Me.columnINVOICE_TAX_1 = New Global.System.Data.DataColumn("INVOICE_TAX_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_TAX_1)
            Me.columnINVOICE_TAX_2 = New Global.System.Data.DataColumn("INVOICE_TAX_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_TAX_2)
            Me.columnINVOICE_TOTAL = New Global.System.Data.DataColumn("INVOICE_TOTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_TOTAL)
            Me.columnINVOICE_REBATE_AMOUNT = New Global.System.Data.DataColumn("INVOICE_REBATE_AMOUNT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_REBATE_AMOUNT)
            Me.columnINVOICE_REBATE_TYPE = New Global.System.Data.DataColumn("INVOICE_REBATE_TYPE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_REBATE_TYPE)
            Me.columnINVOICE_POINT = New Global.System.Data.DataColumn("INVOICE_POINT", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_POINT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnINVOICE_ID}, true))
            Me.columnINVOICE_ID.AutoIncrement = true
            Me.columnINVOICE_ID.AutoIncrementSeed = -1
            Me.columnINVOICE_ID.AutoIncrementStep = -1
            Me.columnINVOICE_ID.AllowDBNull = false
            Me.columnINVOICE_ID.Unique = true
            Me.columnINVOICE_NUMBER.MaxLength = 100
            Me.columnINVOICE_DATE.AllowDBNull = false
            Me.columnINVOICE_CREATION_DATE.AllowDBNull = false
            Me.columnINVOICE_LAST_MODIFICATION_DATE.AllowDBNull = false
            Me.columnINVOICE_ITEM_MANUAL.MaxLength = 65535
            Me.columnINVOICE_STATUS.AllowDBNull = false
            Me.columnINVOICE_TOTAL.AllowDBNull = false
            Me.columnINVOICE_REBATE_AMOUNT.AllowDBNull = false
            Me.columnINVOICE_REBATE_TYPE.AllowDBNull = false
            Me.columnINVOICE_POINT.AllowDBNull = false
            Me.columnINVOICE_POINT.DefaultValue = CType(0,UInteger)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewinvoiceRow() As invoiceRow
            Return CType(Me.NewRow,invoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New invoiceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(invoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.invoiceRowChangedEvent) Is Nothing) Then
                RaiseEvent invoiceRowChanged(Me, New invoiceRowChangeEvent(CType(e.Row,invoiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.invoiceRowChangingEvent) Is Nothing) Then
                RaiseEvent invoiceRowChanging(Me, New invoiceRowChangeEvent(CType(e.Row,invoiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.invoiceRowDeletedEvent) Is Nothing) Then
                RaiseEvent invoiceRowDeleted(Me, New invoiceRowChangeEvent(CType(e.Row,invoiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.invoiceRowDeletingEvent) Is Nothing) Then
                RaiseEvent invoiceRowDeleting(Me, New invoiceRowChangeEvent(CType(e.Row,invoiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveinvoiceRow(ByVal row As invoiceRow)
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
            attribute2.FixedValue = "invoiceDataTable"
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
    Partial Public Class l_item_clientDataTable
        Inherits Global.System.Data.TypedTableBase(Of l_item_clientRow)
        
        Private columnITEM_CLIENT_ID As Global.System.Data.DataColumn
        
        Private columnITEM_ID As Global.System.Data.DataColumn
        
        Private columnCLIENT_ID As Global.System.Data.DataColumn
        
        Private columnEXPIRE_DATE As Global.System.Data.DataColumn
        
        Private columnINVOICE_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "l_item_client"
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
        Public ReadOnly Property ITEM_CLIENT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_CLIENT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ITEM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CLIENT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLIENT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EXPIRE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPIRE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INVOICE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_ID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As l_item_clientRow
            Get
                Return CType(Me.Rows(index),l_item_clientRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event l_item_clientRowChanging As l_item_clientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event l_item_clientRowChanged As l_item_clientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event l_item_clientRowDeleting As l_item_clientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event l_item_clientRowDeleted As l_item_clientRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addl_item_clientRow(ByVal row As l_item_clientRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addl_item_clientRow(ByVal parentitemRowByFK_l_item_client_item As itemRow, ByVal parentclientRowByFK_l_item_client_client As clientRow, ByVal EXPIRE_DATE As Date, ByVal parentinvoiceRowByFK_l_item_client_invoice As invoiceRow) As l_item_clientRow
            Dim rowl_item_clientRow As l_item_clientRow = CType(Me.NewRow,l_item_clientRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, EXPIRE_DATE, Nothing}
            If (Not (parentitemRowByFK_l_item_client_item) Is Nothing) Then
                columnValuesArray(1) = parentitemRowByFK_l_item_client_item(0)
            End If
            If (Not (parentclientRowByFK_l_item_client_client) Is Nothing) Then
                columnValuesArray(2) = parentclientRowByFK_l_item_client_client(0)
            End If
            If (Not (parentinvoiceRowByFK_l_item_client_invoice) Is Nothing) Then
                columnValuesArray(4) = parentinvoiceRowByFK_l_item_client_invoice(0)
            End If
            rowl_item_clientRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowl_item_clientRow)
            Return rowl_item_clientRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByITEM_CLIENT_ID(ByVal ITEM_CLIENT_ID As Long) As l_item_clientRow
            Return CType(Me.Rows.Find(New Object() {ITEM_CLIENT_ID}),l_item_clientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As l_item_clientDataTable = CType(MyBase.Clone,l_item_clientDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New l_item_clientDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
