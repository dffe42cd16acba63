Option Strict Off
Option Explicit On

Namespace CoursE
Partial Public Class coursedata
    Inherits Global.System.Data.DataSet
    
    Partial Public Class clientDataTable
        Inherits Global.System.Data.TypedTableBase(Of clientRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCLIENT_ID = New Global.System.Data.DataColumn("CLIENT_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_ID)
            Me.columnCLIENT_FIRST_NAME = New Global.System.Data.DataColumn("CLIENT_FIRST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_FIRST_NAME)
            Me.columnCLIENT_LAST_NAME = New Global.System.Data.DataColumn("CLIENT_LAST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_LAST_NAME)
            Me.columnCLIENT_ADDRESS = New Global.System.Data.DataColumn("CLIENT_ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_ADDRESS)
            Me.columnCLIENT_CITY = New Global.System.Data.DataColumn("CLIENT_CITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_CITY)
            Me.columnCLIENT_POSTAL = New Global.System.Data.DataColumn("CLIENT_POSTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_POSTAL)
            Me.columnCLIENT_BIRTHDAY = New Global.System.Data.DataColumn("CLIENT_BIRTHDAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_BIRTHDAY)
            Me.columnCLIENT_EMAIL = New Global.System.Data.DataColumn("CLIENT_EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_EMAIL)
            Me.columnCLIENT_LAST_MODIFICATION_DATE = New Global.System.Data.DataColumn("CLIENT_LAST_MODIFICATION_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_LAST_MODIFICATION_DATE)
            Me.columnCLIENT_CONTACT_FIRST_NAME = New Global.System.Data.DataColumn("CLIENT_CONTACT_FIRST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_CONTACT_FIRST_NAME)
            Me.columnCLIENT_CONTACT_LAST_NAME = New Global.System.Data.DataColumn("CLIENT_CONTACT_LAST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_CONTACT_LAST_NAME)
            Me.columnCLIENT_CONTACT_TELEPHONE = New Global.System.Data.DataColumn("CLIENT_CONTACT_TELEPHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_CONTACT_TELEPHONE)
            Me.columnCLIENT_CONTACT_RELATION = New Global.System.Data.DataColumn("CLIENT_CONTACT_RELATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_CONTACT_RELATION)
            Me.columnCLIENT_USER_NAME = New Global.System.Data.DataColumn("CLIENT_USER_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_USER_NAME)
            Me.columnCLIENT_USER_PASSWORD = New Global.System.Data.DataColumn("CLIENT_USER_PASSWORD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_USER_PASSWORD)
            Me.columnCLIENT_TYPE = New Global.System.Data.DataColumn("CLIENT_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_TYPE)
            Me.columnCLIENT_ACTIVE = New Global.System.Data.DataColumn("CLIENT_ACTIVE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_ACTIVE)
            Me.columnCLIENT_CREATION_DATE = New Global.System.Data.DataColumn("CLIENT_CREATION_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_CREATION_DATE)
            Me.columnCLIENT_TELEPHONE_1 = New Global.System.Data.DataColumn("CLIENT_TELEPHONE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_TELEPHONE_1)
            Me.columnCLIENT_TELEPHONE_2 = New Global.System.Data.DataColumn("CLIENT_TELEPHONE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_TELEPHONE_2)
            Me.columnCLIENT_TELEPHONE_3 = New Global.System.Data.DataColumn("CLIENT_TELEPHONE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_TELEPHONE_3)
            Me.columnSITE_ID = New Global.System.Data.DataColumn("SITE_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITE_ID)
            Me.columnCLIENT_POINT = New Global.System.Data.DataColumn("CLIENT_POINT", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_POINT)
            Me.columnCLIENT_SOLDE = New Global.System.Data.DataColumn("CLIENT_SOLDE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_SOLDE)
            Me.columnPASSWORD_MD5 = New Global.System.Data.DataColumn("PASSWORD_MD5", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPASSWORD_MD5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCLIENT_ID}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnCLIENT_USER_NAME}, false))
            Me.columnCLIENT_ID.AutoIncrement = true
            Me.columnCLIENT_ID.AutoIncrementSeed = -1
            Me.columnCLIENT_ID.AutoIncrementStep = -1
            Me.columnCLIENT_ID.AllowDBNull = false
            Me.columnCLIENT_ID.Unique = true
            Me.columnCLIENT_FIRST_NAME.AllowDBNull = false
            Me.columnCLIENT_FIRST_NAME.MaxLength = 150
            Me.columnCLIENT_LAST_NAME.AllowDBNull = false
            Me.columnCLIENT_LAST_NAME.MaxLength = 150
            Me.columnCLIENT_ADDRESS.MaxLength = 250
            Me.columnCLIENT_CITY.MaxLength = 250
            Me.columnCLIENT_POSTAL.MaxLength = 7
            Me.columnCLIENT_EMAIL.MaxLength = 250
            Me.columnCLIENT_LAST_MODIFICATION_DATE.AllowDBNull = false
            Me.columnCLIENT_CONTACT_FIRST_NAME.MaxLength = 250
            Me.columnCLIENT_CONTACT_LAST_NAME.MaxLength = 100
            Me.columnCLIENT_CONTACT_TELEPHONE.MaxLength = 20
            Me.columnCLIENT_CONTACT_RELATION.MaxLength = 50
            Me.columnCLIENT_USER_NAME.AllowDBNull = false
            Me.columnCLIENT_USER_NAME.Unique = true
            Me.columnCLIENT_USER_NAME.MaxLength = 100
            Me.columnCLIENT_USER_PASSWORD.AllowDBNull = false
            Me.columnCLIENT_USER_PASSWORD.MaxLength = 100
            Me.columnCLIENT_TYPE.AllowDBNull = false
            Me.columnCLIENT_TYPE.DefaultValue = CType(1,Integer)
            Me.columnCLIENT_ACTIVE.AllowDBNull = false
            Me.columnCLIENT_ACTIVE.DefaultValue = CType(true,Boolean)
            Me.columnCLIENT_TELEPHONE_1.MaxLength = 20
            Me.columnCLIENT_TELEPHONE_2.MaxLength = 20
            Me.columnCLIENT_TELEPHONE_3.MaxLength = 20
            Me.columnCLIENT_POINT.AllowDBNull = false
            Me.columnCLIENT_POINT.DefaultValue = CType(CType(0,UInteger),UInteger)
            Me.columnCLIENT_SOLDE.AllowDBNull = false
            Me.columnCLIENT_SOLDE.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.columnPASSWORD_MD5.AllowDBNull = false
            Me.columnPASSWORD_MD5.DefaultValue = CType(CType(0,SByte),SByte)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewclientRow() As clientRow
            Return CType(Me.NewRow,clientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clientRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent clientRowChanged(Me, New clientRowChangeEvent(CType(e.Row,clientRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent clientRowChanging(Me, New clientRowChangeEvent(CType(e.Row,clientRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent clientRowDeleted(Me, New clientRowChangeEvent(CType(e.Row,clientRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent clientRowDeleting(Me, New clientRowChangeEvent(CType(e.Row,clientRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveclientRow(ByVal row As clientRow)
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
            attribute2.FixedValue = "clientDataTable"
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
    Partial Public Class courseDataTable
        Inherits Global.System.Data.TypedTableBase(Of courseRow)
        
        Private columnCOURSE_ID As Global.System.Data.DataColumn
        
        Private columnCOURSE_CODE As Global.System.Data.DataColumn
        
        Private columnCOURSE_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnSITE_ID As Global.System.Data.DataColumn
        
        Private columnZONE_ID As Global.System.Data.DataColumn
        
        Private columnVENUE_ID As Global.System.Data.DataColumn
        
        Private columnEMPLOYEE_ID As Global.System.Data.DataColumn
        
        Private columnCOURSE_D_O_W As Global.System.Data.DataColumn
        
        Private columnCOURSE_START_HOUR As Global.System.Data.DataColumn
        
        Private columnCOURSE_END_HOUR As Global.System.Data.DataColumn
        
        Private columnCOURSE_IS_ITEM As Global.System.Data.DataColumn
        
        Private columnCOURSE_NOTE As Global.System.Data.DataColumn
        
        Private columnCOURSE_LAST_MODIFICATION_DATE As Global.System.Data.DataColumn
        
        Private columnSESSION_ID As Global.System.Data.DataColumn
        
        Private columnCOURSE_CODE_ID As Global.System.Data.DataColumn
        
        Private columnCOURSE_ACTIVE As Global.System.Data.DataColumn
        
        Private columnCOURSE_IS_MULTIPASS As Global.System.Data.DataColumn
        
        Private columnCOURSE_DATE_START As Global.System.Data.DataColumn
        
        Private columnCOURSE_SESSION_COUNT As Global.System.Data.DataColumn
        
        Private columnCOURSE_POINT As Global.System.Data.DataColumn
        
        Private columnCOURSE_IS_LATE_PENALTY As Global.System.Data.DataColumn
        
        Private columnCOURSE_MAX_INSCRIPTION As Global.System.Data.DataColumn
        
        Private columnCATEGORY_LIST As Global.System.Data.DataColumn
        
        Private columnINSCRIPTION_COUNT As Global.System.Data.DataColumn
        
        Private columnEMPLOYEE_NAME As Global.System.Data.DataColumn
        
        Private columnVENUE_NAME As Global.System.Data.DataColumn
        
        Private columnZONE_NAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "course"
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
        Public ReadOnly Property COURSE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_DESCRIPTION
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
        Public ReadOnly Property ZONE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZONE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENUE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENUE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMPLOYEE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPLOYEE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_D_O_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_D_O_W
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_START_HOURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_START_HOUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_END_HOURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_END_HOUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_IS_ITEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_IS_ITEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_NOTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_NOTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_LAST_MODIFICATION_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_LAST_MODIFICATION_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SESSION_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSESSION_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_CODE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_CODE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_ACTIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_ACTIVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_IS_MULTIPASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_IS_MULTIPASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_DATE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_DATE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_SESSION_COUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_SESSION_COUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_POINTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_POINT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_IS_LATE_PENALTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_IS_LATE_PENALTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COURSE_MAX_INSCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSE_MAX_INSCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CATEGORY_LISTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORY_LIST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INSCRIPTION_COUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSCRIPTION_COUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMPLOYEE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPLOYEE_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENUE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENUE_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZONE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZONE_NAME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As courseRow
            Get
                Return CType(Me.Rows(index),courseRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event courseRowChanging As courseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event courseRowChanged As courseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event courseRowDeleting As courseRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
