Option Strict Off
Option Explicit On

Namespace CoursE
Partial Public Class coursedata
    Inherits Global.System.Data.DataSet
    
    Partial Public Class clientRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_CONTACT_LAST_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableclient.CLIENT_CONTACT_LAST_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT_CONTACT_LAST_NAME' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclient.CLIENT_CONTACT_LAST_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_CONTACT_TELEPHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableclient.CLIENT_CONTACT_TELEPHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT_CONTACT_TELEPHONE' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclient.CLIENT_CONTACT_TELEPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_CONTACT_RELATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableclient.CLIENT_CONTACT_RELATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT_CONTACT_RELATION' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclient.CLIENT_CONTACT_RELATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_USER_NAME() As String
            Get
                Return CType(Me(Me.tableclient.CLIENT_USER_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableclient.CLIENT_USER_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_USER_PASSWORD() As String
            Get
                Return CType(Me(Me.tableclient.CLIENT_USER_PASSWORDColumn),String)
            End Get
            Set
                Me(Me.tableclient.CLIENT_USER_PASSWORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_TYPE() As Integer
            Get
                Return CType(Me(Me.tableclient.CLIENT_TYPEColumn),Integer)
            End Get
            Set
                Me(Me.tableclient.CLIENT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_ACTIVE() As Boolean
            Get
                Return CType(Me(Me.tableclient.CLIENT_ACTIVEColumn),Boolean)
            End Get
            Set
                Me(Me.tableclient.CLIENT_ACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_CREATION_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableclient.CLIENT_CREATION_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT_CREATION_DATE' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclient.CLIENT_CREATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_TELEPHONE_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableclient.CLIENT_TELEPHONE_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT_TELEPHONE_1' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclient.CLIENT_TELEPHONE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_TELEPHONE_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableclient.CLIENT_TELEPHONE_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT_TELEPHONE_2' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclient.CLIENT_TELEPHONE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_TELEPHONE_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableclient.CLIENT_TELEPHONE_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT_TELEPHONE_3' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclient.CLIENT_TELEPHONE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITE_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableclient.SITE_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SITE_ID' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclient.SITE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_POINT() As UInteger
            Get
                Return CType(Me(Me.tableclient.CLIENT_POINTColumn),UInteger)
            End Get
            Set
                Me(Me.tableclient.CLIENT_POINTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_SOLDE() As Decimal
            Get
                Return CType(Me(Me.tableclient.CLIENT_SOLDEColumn),Decimal)
            End Get
            Set
                Me(Me.tableclient.CLIENT_SOLDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PASSWORD_MD5() As SByte
            Get
                Return CType(Me(Me.tableclient.PASSWORD_MD5Column),SByte)
            End Get
            Set
                Me(Me.tableclient.PASSWORD_MD5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property siteRow() As siteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_client_site")),siteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_client_site"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_ADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableclient.CLIENT_ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_ADDRESSNull()
            Me(Me.tableclient.CLIENT_ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_CITYNull() As Boolean
            Return Me.IsNull(Me.tableclient.CLIENT_CITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_CITYNull()
            Me(Me.tableclient.CLIENT_CITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_POSTALNull() As Boolean
            Return Me.IsNull(Me.tableclient.CLIENT_POSTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_POSTALNull()
            Me(Me.tableclient.CLIENT_POSTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_BIRTHDAYNull() As Boolean
            Return Me.IsNull(Me.tableclient.CLIENT_BIRTHDAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_BIRTHDAYNull()
            Me(Me.tableclient.CLIENT_BIRTHDAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_EMAILNull() As Boolean
            Return Me.IsNull(Me.tableclient.CLIENT_EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_EMAILNull()
            Me(Me.tableclient.CLIENT_EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_CONTACT_FIRST_NAMENull() As Boolean
            Return Me.IsNull(Me.tableclient.CLIENT_CONTACT_FIRST_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_CONTACT_FIRST_NAMENull()
            Me(Me.tableclient.CLIENT_CONTACT_FIRST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_CONTACT_LAST_NAMENull() As Boolean
            Return Me.IsNull(Me.tableclient.CLIENT_CONTACT_LAST_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_CONTACT_LAST_NAMENull()
            Me(Me.tableclient.CLIENT_CONTACT_LAST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_CONTACT_TELEPHONENull() As Boolean
            Return Me.IsNull(Me.tableclient.CLIENT_CONTACT_TELEPHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_CONTACT_TELEPHONENull()
            Me(Me.tableclient.CLIENT_CONTACT_TELEPHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_CONTACT_RELATIONNull() As Boolean
            Return Me.IsNull(Me.tableclient.CLIENT_CONTACT_RELATIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_CONTACT_RELATIONNull()
            Me(Me.tableclient.CLIENT_CONTACT_RELATIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_CREATION_DATENull() As Boolean
            Return Me.IsNull(Me.tableclient.CLIENT_CREATION_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_CREATION_DATENull()
            Me(Me.tableclient.CLIENT_CREATION_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_TELEPHONE_1Null() As Boolean
            Return Me.IsNull(Me.tableclient.CLIENT_TELEPHONE_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_TELEPHONE_1Null()
            Me(Me.tableclient.CLIENT_TELEPHONE_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_TELEPHONE_2Null() As Boolean
            Return Me.IsNull(Me.tableclient.CLIENT_TELEPHONE_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_TELEPHONE_2Null()
            Me(Me.tableclient.CLIENT_TELEPHONE_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_TELEPHONE_3Null() As Boolean
            Return Me.IsNull(Me.tableclient.CLIENT_TELEPHONE_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_TELEPHONE_3Null()
            Me(Me.tableclient.CLIENT_TELEPHONE_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSITE_IDNull() As Boolean
            Return Me.IsNull(Me.tableclient.SITE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSITE_IDNull()
            Me(Me.tableclient.SITE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getl_course_clientRows() As l_course_clientRow()
            If (Me.Table.ChildRelations("FK_l_course_client_client") Is Nothing) Then
                Return New l_course_clientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_l_course_client_client")),l_course_clientRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getl_schedule_clientRows() As l_schedule_clientRow()
            If (Me.Table.ChildRelations("FK_l_schedule_client_client") Is Nothing) Then
                Return New l_schedule_clientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_l_schedule_client_client")),l_schedule_clientRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetinvoiceRows() As invoiceRow()
            If (Me.Table.ChildRelations("FK_invoice_client") Is Nothing) Then
                Return New invoiceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_invoice_client")),invoiceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getl_item_clientRows() As l_item_clientRow()
            If (Me.Table.ChildRelations("FK_l_item_client_client") Is Nothing) Then
                Return New l_item_clientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_l_item_client_client")),l_item_clientRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getclient_noteRows() As client_noteRow()
            If (Me.Table.ChildRelations("FK_client_note_client") Is Nothing) Then
                Return New client_noteRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_client_note_client")),client_noteRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetscheduleRows() As scheduleRow()
            If (Me.Table.ChildRelations("FK_schedule_client") Is Nothing) Then
                Return New scheduleRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_schedule_client")),scheduleRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettransactionRows() As transactionRow()
            If (Me.Table.ChildRelations("FK_transaction_client") Is Nothing) Then
                Return New transactionRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_transaction_client")),transactionRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetsiteRows() As siteRow()
            If (Me.Table.ChildRelations("client_site") Is Nothing) Then
                Return New siteRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("client_site")),siteRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class courseRow
        Inherits Global.System.Data.DataRow
        
        Private tablecourse As courseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecourse = CType(Me.Table,courseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_ID() As Long
            Get
                Return CType(Me(Me.tablecourse.COURSE_IDColumn),Long)
            End Get
            Set
                Me(Me.tablecourse.COURSE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_CODE() As String
            Get
                Return CType(Me(Me.tablecourse.COURSE_CODEColumn),String)
            End Get
            Set
                Me(Me.tablecourse.COURSE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_DESCRIPTION() As String
            Get
                Return CType(Me(Me.tablecourse.COURSE_DESCRIPTIONColumn),String)
            End Get
            Set
                Me(Me.tablecourse.COURSE_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITE_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablecourse.SITE_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SITE_ID' in table 'course' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourse.SITE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZONE_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablecourse.ZONE_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZONE_ID' in table 'course' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourse.ZONE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENUE_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablecourse.VENUE_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENUE_ID' in table 'course' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourse.VENUE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMPLOYEE_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablecourse.EMPLOYEE_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMPLOYEE_ID' in table 'course' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourse.EMPLOYEE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_D_O_W() As Integer
            Get
                Return CType(Me(Me.tablecourse.COURSE_D_O_WColumn),Integer)
            End Get
            Set
                Me(Me.tablecourse.COURSE_D_O_WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_START_HOUR() As Global.System.TimeSpan
            Get
                Return CType(Me(Me.tablecourse.COURSE_START_HOURColumn),Global.System.TimeSpan)
            End Get
            Set
                Me(Me.tablecourse.COURSE_START_HOURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_END_HOUR() As Global.System.TimeSpan
            Get
                Return CType(Me(Me.tablecourse.COURSE_END_HOURColumn),Global.System.TimeSpan)
            End Get
            Set
                Me(Me.tablecourse.COURSE_END_HOURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_IS_ITEM() As Boolean
            Get
                Return CType(Me(Me.tablecourse.COURSE_IS_ITEMColumn),Boolean)
            End Get
            Set
                Me(Me.tablecourse.COURSE_IS_ITEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_NOTE() As String
            Get
                Try 
                    Return CType(Me(Me.tablecourse.COURSE_NOTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COURSE_NOTE' in table 'course' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourse.COURSE_NOTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_LAST_MODIFICATION_DATE() As Date
            Get
                Return CType(Me(Me.tablecourse.COURSE_LAST_MODIFICATION_DATEColumn),Date)
            End Get
            Set
                Me(Me.tablecourse.COURSE_LAST_MODIFICATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SESSION_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablecourse.SESSION_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SESSION_ID' in table 'course' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourse.SESSION_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_CODE_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablecourse.COURSE_CODE_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COURSE_CODE_ID' in table 'course' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourse.COURSE_CODE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_ACTIVE() As UInteger
            Get
                Return CType(Me(Me.tablecourse.COURSE_ACTIVEColumn),UInteger)
            End Get
            Set
                Me(Me.tablecourse.COURSE_ACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_IS_MULTIPASS() As Boolean
            Get
                Return CType(Me(Me.tablecourse.COURSE_IS_MULTIPASSColumn),Boolean)
            End Get
            Set
                Me(Me.tablecourse.COURSE_IS_MULTIPASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_DATE_START() As Date
            Get
                Return CType(Me(Me.tablecourse.COURSE_DATE_STARTColumn),Date)
            End Get
            Set
                Me(Me.tablecourse.COURSE_DATE_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_SESSION_COUNT() As Short
            Get
                Return CType(Me(Me.tablecourse.COURSE_SESSION_COUNTColumn),Short)
            End Get
            Set
                Me(Me.tablecourse.COURSE_SESSION_COUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_POINT() As Short
            Get
                Return CType(Me(Me.tablecourse.COURSE_POINTColumn),Short)
            End Get
            Set
                Me(Me.tablecourse.COURSE_POINTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_IS_LATE_PENALTY() As Boolean
            Get
                Return CType(Me(Me.tablecourse.COURSE_IS_LATE_PENALTYColumn),Boolean)
            End Get
            Set
                Me(Me.tablecourse.COURSE_IS_LATE_PENALTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_MAX_INSCRIPTION() As Short
            Get
                Return CType(Me(Me.tablecourse.COURSE_MAX_INSCRIPTIONColumn),Short)
            End Get
            Set
                Me(Me.tablecourse.COURSE_MAX_INSCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CATEGORY_LIST() As String
            Get
                Try 
                    Return CType(Me(Me.tablecourse.CATEGORY_LISTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORY_LIST' in table 'course' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourse.CATEGORY_LISTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INSCRIPTION_COUNT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecourse.INSCRIPTION_COUNTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INSCRIPTION_COUNT' in table 'course' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourse.INSCRIPTION_COUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMPLOYEE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablecourse.EMPLOYEE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMPLOYEE_NAME' in table 'course' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourse.EMPLOYEE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENUE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablecourse.VENUE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENUE_NAME' in table 'course' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourse.VENUE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZONE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablecourse.ZONE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZONE_NAME' in table 'course' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecourse.ZONE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sessionRow() As sessionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_course_session")),sessionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_course_session"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property zoneRow() As zoneRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_course_zone")),zoneRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_course_zone"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property venueRow() As venueRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_course_venue")),venueRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_course_venue"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property siteRow() As siteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_course_site")),siteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_course_site"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSITE_IDNull() As Boolean
            Return Me.IsNull(Me.tablecourse.SITE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSITE_IDNull()
            Me(Me.tablecourse.SITE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZONE_IDNull() As Boolean
            Return Me.IsNull(Me.tablecourse.ZONE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZONE_IDNull()
            Me(Me.tablecourse.ZONE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVENUE_IDNull() As Boolean
            Return Me.IsNull(Me.tablecourse.VENUE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVENUE_IDNull()
            Me(Me.tablecourse.VENUE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMPLOYEE_IDNull() As Boolean
            Return Me.IsNull(Me.tablecourse.EMPLOYEE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMPLOYEE_IDNull()
            Me(Me.tablecourse.EMPLOYEE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOURSE_NOTENull() As Boolean
            Return Me.IsNull(Me.tablecourse.COURSE_NOTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOURSE_NOTENull()
            Me(Me.tablecourse.COURSE_NOTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSESSION_IDNull() As Boolean
            Return Me.IsNull(Me.tablecourse.SESSION_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSESSION_IDNull()
            Me(Me.tablecourse.SESSION_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOURSE_CODE_IDNull() As Boolean
            Return Me.IsNull(Me.tablecourse.COURSE_CODE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOURSE_CODE_IDNull()
            Me(Me.tablecourse.COURSE_CODE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCATEGORY_LISTNull() As Boolean
            Return Me.IsNull(Me.tablecourse.CATEGORY_LISTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCATEGORY_LISTNull()
            Me(Me.tablecourse.CATEGORY_LISTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINSCRIPTION_COUNTNull() As Boolean
            Return Me.IsNull(Me.tablecourse.INSCRIPTION_COUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINSCRIPTION_COUNTNull()
            Me(Me.tablecourse.INSCRIPTION_COUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMPLOYEE_NAMENull() As Boolean
            Return Me.IsNull(Me.tablecourse.EMPLOYEE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMPLOYEE_NAMENull()
            Me(Me.tablecourse.EMPLOYEE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVENUE_NAMENull() As Boolean
            Return Me.IsNull(Me.tablecourse.VENUE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVENUE_NAMENull()
            Me(Me.tablecourse.VENUE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZONE_NAMENull() As Boolean
            Return Me.IsNull(Me.tablecourse.ZONE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZONE_NAMENull()
            Me(Me.tablecourse.ZONE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getl_course_categoryRows() As l_course_categoryRow()
            If (Me.Table.ChildRelations("FK_l_course_category_course") Is Nothing) Then
                Return New l_course_categoryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_l_course_category_course")),l_course_categoryRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getl_course_clientRows() As l_course_clientRow()
            If (Me.Table.ChildRelations("FK_l_course_client_course") Is Nothing) Then
                Return New l_course_clientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_l_course_client_course")),l_course_clientRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetscheduleRows() As scheduleRow()
            If (Me.Table.ChildRelations("FK_schedule_course") Is Nothing) Then
                Return New scheduleRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_schedule_course")),scheduleRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetitemRows() As itemRow()
            If (Me.Table.ChildRelations("FK_item_course") Is Nothing) Then
                Return New itemRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_item_course")),itemRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetsiteRows() As siteRow()
            If (Me.Table.ChildRelations("course_site") Is Nothing) Then
                Return New siteRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("course_site")),siteRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class venueRow
        Inherits Global.System.Data.DataRow
        
        Private tablevenue As venueDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevenue = CType(Me.Table,venueDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENUE_ID() As Long
            Get
                Return CType(Me(Me.tablevenue.VENUE_IDColumn),Long)
            End Get
            Set
                Me(Me.tablevenue.VENUE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENUE_CODE() As String
            Get
                Return CType(Me(Me.tablevenue.VENUE_CODEColumn),String)
            End Get
            Set
                Me(Me.tablevenue.VENUE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENUE_DESCRIPTION() As String
            Get
                Return CType(Me(Me.tablevenue.VENUE_DESCRIPTIONColumn),String)
            End Get
            Set
                Me(Me.tablevenue.VENUE_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENUE_ADDRESS() As String
            Get
                Return CType(Me(Me.tablevenue.VENUE_ADDRESSColumn),String)
            End Get
            Set
                Me(Me.tablevenue.VENUE_ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENUE_URL() As String
            Get
                Return CType(Me(Me.tablevenue.VENUE_URLColumn),String)
            End Get
            Set
                Me(Me.tablevenue.VENUE_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENUE_ACTIVE() As Boolean
            Get
                Return CType(Me(Me.tablevenue.VENUE_ACTIVEColumn),Boolean)
            End Get
            Set
                Me(Me.tablevenue.VENUE_ACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITE_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablevenue.SITE_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SITE_ID' in table 'venue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevenue.SITE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENUE_LAST_MODIFICATION_DATE() As Date
            Get
                Return CType(Me(Me.tablevenue.VENUE_LAST_MODIFICATION_DATEColumn),Date)
            End Get
            Set
                Me(Me.tablevenue.VENUE_LAST_MODIFICATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSITE_IDNull() As Boolean
            Return Me.IsNull(Me.tablevenue.SITE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSITE_IDNull()
            Me(Me.tablevenue.SITE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetcourseRows() As courseRow()
            If (Me.Table.ChildRelations("FK_course_venue") Is Nothing) Then
                Return New courseRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_course_venue")),courseRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class l_course_categoryRow
        Inherits Global.System.Data.DataRow
        
        Private tablel_course_category As l_course_categoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablel_course_category = CType(Me.Table,l_course_categoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_CATEGORY_ID() As Long
            Get
                Return CType(Me(Me.tablel_course_category.COURSE_CATEGORY_IDColumn),Long)
            End Get
            Set
                Me(Me.tablel_course_category.COURSE_CATEGORY_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_ID() As Long
            Get
                Return CType(Me(Me.tablel_course_category.COURSE_IDColumn),Long)
            End Get
            Set
                Me(Me.tablel_course_category.COURSE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CATEGORY_ID() As Long
            Get
                Return CType(Me(Me.tablel_course_category.CATEGORY_IDColumn),Long)
            End Get
            Set
                Me(Me.tablel_course_category.CATEGORY_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_CATEGORY_LAST_MODIFICATION_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablel_course_category.COURSE_CATEGORY_LAST_MODIFICATION_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COURSE_CATEGORY_LAST_MODIFICATION_DATE' in table 'l_course_category' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablel_course_category.COURSE_CATEGORY_LAST_MODIFICATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property courseRow() As courseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_l_course_category_course")),courseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_l_course_category_course"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property categoryRow() As categoryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_l_course_category_category")),categoryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_l_course_category_category"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOURSE_CATEGORY_LAST_MODIFICATION_DATENull() As Boolean
            Return Me.IsNull(Me.tablel_course_category.COURSE_CATEGORY_LAST_MODIFICATION_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOURSE_CATEGORY_LAST_MODIFICATION_DATENull()
            Me(Me.tablel_course_category.COURSE_CATEGORY_LAST_MODIFICATION_DATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class itemRow
        Inherits Global.System.Data.DataRow
        
        Private tableitem As itemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableitem = CType(Me.Table,itemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_ID() As Long
            Get
                Return CType(Me(Me.tableitem.ITEM_IDColumn),Long)
            End Get
            Set
                Me(Me.tableitem.ITEM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_CODE() As String
            Get
                Return CType(Me(Me.tableitem.ITEM_CODEColumn),String)
            End Get
            Set
                Me(Me.tableitem.ITEM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_DESCRIPTION() As String
            Get
                Return CType(Me(Me.tableitem.ITEM_DESCRIPTIONColumn),String)
            End Get
            Set
                Me(Me.tableitem.ITEM_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_PRICE() As Decimal
            Get
                Return CType(Me(Me.tableitem.ITEM_PRICEColumn),Decimal)
            End Get
            Set
                Me(Me.tableitem.ITEM_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_ACTIVE() As Boolean
            Get
                Return CType(Me(Me.tableitem.ITEM_ACTIVEColumn),Boolean)
            End Get
            Set
                Me(Me.tableitem.ITEM_ACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_LAST_MODIFICATION_DATE() As Date
            Get
                Return CType(Me(Me.tableitem.ITEM_LAST_MODIFICATION_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableitem.ITEM_LAST_MODIFICATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACCOUNTING_ID() As Long
            Get
                Return CType(Me(Me.tableitem.ACCOUNTING_IDColumn),Long)
            End Get
            Set
                Me(Me.tableitem.ACCOUNTING_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_UPC_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableitem.ITEM_UPC_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_UPC_CODE' in table 'item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitem.ITEM_UPC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_COURSE_COUNT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableitem.ITEM_COURSE_COUNTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_COURSE_COUNT' in table 'item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitem.ITEM_COURSE_COUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SESSION_ID() As Long
            Get
                Return CType(Me(Me.tableitem.SESSION_IDColumn),Long)
            End Get
            Set
                Me(Me.tableitem.SESSION_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_MULTI() As Boolean
            Get
                Return CType(Me(Me.tableitem.ITEM_MULTIColumn),Boolean)
            End Get
            Set
                Me(Me.tableitem.ITEM_MULTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_SALE_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableitem.ITEM_SALE_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_SALE_START' in table 'item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitem.ITEM_SALE_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_SALE_END() As Date
            Get
                Try 
                    Return CType(Me(Me.tableitem.ITEM_SALE_ENDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_SALE_END' in table 'item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitem.ITEM_SALE_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableitem.COURSE_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COURSE_ID' in table 'item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitem.COURSE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITE_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableitem.SITE_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SITE_ID' in table 'item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitem.SITE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_VALIDITY_PERIOD() As UShort
            Get
                Return CType(Me(Me.tableitem.ITEM_VALIDITY_PERIODColumn),UShort)
            End Get
            Set
                Me(Me.tableitem.ITEM_VALIDITY_PERIODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_PERIOD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableitem.ITEM_PERIODColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_PERIOD' in table 'item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitem.ITEM_PERIODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_POINT() As UInteger
            Get
                Return CType(Me(Me.tableitem.ITEM_POINTColumn),UInteger)
            End Get
            Set
                Me(Me.tableitem.ITEM_POINTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sessionRow() As sessionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_item_session")),sessionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_item_session"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACCOUNTINGRow() As ACCOUNTINGRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_item_accounting")),ACCOUNTINGRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_item_accounting"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property courseRow() As courseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_item_course")),courseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_item_course"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsITEM_UPC_CODENull() As Boolean
            Return Me.IsNull(Me.tableitem.ITEM_UPC_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetITEM_UPC_CODENull()
            Me(Me.tableitem.ITEM_UPC_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsITEM_COURSE_COUNTNull() As Boolean
            Return Me.IsNull(Me.tableitem.ITEM_COURSE_COUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetITEM_COURSE_COUNTNull()
            Me(Me.tableitem.ITEM_COURSE_COUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsITEM_SALE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableitem.ITEM_SALE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetITEM_SALE_STARTNull()
            Me(Me.tableitem.ITEM_SALE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsITEM_SALE_ENDNull() As Boolean
            Return Me.IsNull(Me.tableitem.ITEM_SALE_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetITEM_SALE_ENDNull()
            Me(Me.tableitem.ITEM_SALE_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOURSE_IDNull() As Boolean
            Return Me.IsNull(Me.tableitem.COURSE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOURSE_IDNull()
            Me(Me.tableitem.COURSE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSITE_IDNull() As Boolean
            Return Me.IsNull(Me.tableitem.SITE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSITE_IDNull()
            Me(Me.tableitem.SITE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsITEM_PERIODNull() As Boolean
            Return Me.IsNull(Me.tableitem.ITEM_PERIODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetITEM_PERIODNull()
            Me(Me.tableitem.ITEM_PERIODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getl_item_zoneRows() As l_item_zoneRow()
            If (Me.Table.ChildRelations("FK_item_zone_item") Is Nothing) Then
                Return New l_item_zoneRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_item_zone_item")),l_item_zoneRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetinvoiceRows() As invoiceRow()
            If (Me.Table.ChildRelations("FK_invoice_item") Is Nothing) Then
                Return New invoiceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_invoice_item")),invoiceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getl_item_clientRows() As l_item_clientRow()
            If (Me.Table.ChildRelations("FK_l_item_client_item") Is Nothing) Then
                Return New l_item_clientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_l_item_client_item")),l_item_clientRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetsiteRows() As siteRow()
            If (Me.Table.ChildRelations("item_site") Is Nothing) Then
                Return New siteRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("item_site")),siteRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class l_course_clientRow
        Inherits Global.System.Data.DataRow
        
        Private tablel_course_client As l_course_clientDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablel_course_client = CType(Me.Table,l_course_clientDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_CLIENT_ID() As Long
            Get
                Return CType(Me(Me.tablel_course_client.COURSE_CLIENT_IDColumn),Long)
            End Get
            Set
                Me(Me.tablel_course_client.COURSE_CLIENT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_ID() As Long
            Get
                Return CType(Me(Me.tablel_course_client.COURSE_IDColumn),Long)
            End Get
            Set
                Me(Me.tablel_course_client.COURSE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_ID() As Long
            Get
                Return CType(Me(Me.tablel_course_client.CLIENT_IDColumn),Long)
            End Get
            Set
                Me(Me.tablel_course_client.CLIENT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_CLIENT_LAST_MODIFICATION_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablel_course_client.COURSE_CLIENT_LAST_MODIFICATION_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COURSE_CLIENT_LAST_MODIFICATION_DATE' in table 'l_course_client' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablel_course_client.COURSE_CLIENT_LAST_MODIFICATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INSCRIPTION_STATUS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablel_course_client.INSCRIPTION_STATUSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INSCRIPTION_STATUS' in table 'l_course_client' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablel_course_client.INSCRIPTION_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_CLIENT_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablel_course_client.ITEM_CLIENT_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_CLIENT_ID' in table 'l_course_client' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablel_course_client.ITEM_CLIENT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clientRow() As clientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_l_course_client_client")),clientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_l_course_client_client"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property courseRow() As courseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_l_course_client_course")),courseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_l_course_client_course"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property l_item_clientRow() As l_item_clientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_l_course_client_item_client1")),l_item_clientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_l_course_client_item_client1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOURSE_CLIENT_LAST_MODIFICATION_DATENull() As Boolean
            Return Me.IsNull(Me.tablel_course_client.COURSE_CLIENT_LAST_MODIFICATION_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOURSE_CLIENT_LAST_MODIFICATION_DATENull()
            Me(Me.tablel_course_client.COURSE_CLIENT_LAST_MODIFICATION_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINSCRIPTION_STATUSNull() As Boolean
            Return Me.IsNull(Me.tablel_course_client.INSCRIPTION_STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINSCRIPTION_STATUSNull()
            Me(Me.tablel_course_client.INSCRIPTION_STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsITEM_CLIENT_IDNull() As Boolean
            Return Me.IsNull(Me.tablel_course_client.ITEM_CLIENT_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetITEM_CLIENT_IDNull()
            Me(Me.tablel_course_client.ITEM_CLIENT_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getl_item_clientRows() As l_item_clientRow()
            If (Me.Table.ChildRelations("FK_l_course_client_item_client") Is Nothing) Then
                Return New l_item_clientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_l_course_client_item_client")),l_item_clientRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class l_schedule_clientRow
        Inherits Global.System.Data.DataRow
        
        Private tablel_schedule_client As l_schedule_clientDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablel_schedule_client = CType(Me.Table,l_schedule_clientDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCHEDULE_CLIENT_ID() As Long
            Get
                Return CType(Me(Me.tablel_schedule_client.SCHEDULE_CLIENT_IDColumn),Long)
            End Get
            Set
                Me(Me.tablel_schedule_client.SCHEDULE_CLIENT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCHEDULE_ID() As Long
            Get
                Return CType(Me(Me.tablel_schedule_client.SCHEDULE_IDColumn),Long)
            End Get
            Set
                Me(Me.tablel_schedule_client.SCHEDULE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_ID() As Long
            Get
                Return CType(Me(Me.tablel_schedule_client.CLIENT_IDColumn),Long)
            End Get
            Set
                Me(Me.tablel_schedule_client.CLIENT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCHEDULE_CLIENT_STATUS() As Integer
            Get
                Return CType(Me(Me.tablel_schedule_client.SCHEDULE_CLIENT_STATUSColumn),Integer)
            End Get
            Set
                Me(Me.tablel_schedule_client.SCHEDULE_CLIENT_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCHEDULE_CLIENT_LAST_MODIFICATION_DATE() As Date
            Get
                Return CType(Me(Me.tablel_schedule_client.SCHEDULE_CLIENT_LAST_MODIFICATION_DATEColumn),Date)
            End Get
            Set
                Me(Me.tablel_schedule_client.SCHEDULE_CLIENT_LAST_MODIFICATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCHEDULE_CLIENT_TYPE() As Integer
            Get
                Return CType(Me(Me.tablel_schedule_client.SCHEDULE_CLIENT_TYPEColumn),Integer)
            End Get
            Set
                Me(Me.tablel_schedule_client.SCHEDULE_CLIENT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_CLIENT_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablel_schedule_client.ITEM_CLIENT_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_CLIENT_ID' in table 'l_schedule_client' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablel_schedule_client.ITEM_CLIENT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clientRow() As clientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_l_schedule_client_client")),clientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_l_schedule_client_client"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property scheduleRow() As scheduleRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_l_schedule_client_schedule")),scheduleRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_l_schedule_client_schedule"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property l_item_clientRow() As l_item_clientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_l_schedule_client_item_client1")),l_item_clientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_l_schedule_client_item_client1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsITEM_CLIENT_IDNull() As Boolean
            Return Me.IsNull(Me.tablel_schedule_client.ITEM_CLIENT_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetITEM_CLIENT_IDNull()
            Me(Me.tablel_schedule_client.ITEM_CLIENT_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getl_item_clientRows() As l_item_clientRow()
            If (Me.Table.ChildRelations("FK_l_schedule_client_item_client") Is Nothing) Then
                Return New l_item_clientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_l_schedule_client_item_client")),l_item_clientRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class categoryRow
        Inherits Global.System.Data.DataRow
        
        Private tablecategory As categoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecategory = CType(Me.Table,categoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CATEGORY_ID() As Long
            Get
                Return CType(Me(Me.tablecategory.CATEGORY_IDColumn),Long)
            End Get
            Set
                Me(Me.tablecategory.CATEGORY_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CATEGORY_CODE() As String
            Get
                Return CType(Me(Me.tablecategory.CATEGORY_CODEColumn),String)
            End Get
            Set
                Me(Me.tablecategory.CATEGORY_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CATEGORY_DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tablecategory.CATEGORY_DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORY_DESCRIPTION' in table 'category' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecategory.CATEGORY_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CATEGORY_ACTIVE() As Boolean
            Get
                Return CType(Me(Me.tablecategory.CATEGORY_ACTIVEColumn),Boolean)
            End Get
            Set
                Me(Me.tablecategory.CATEGORY_ACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITE_ID() As Long
            Get
                Return CType(Me(Me.tablecategory.SITE_IDColumn),Long)
            End Get
            Set
                Me(Me.tablecategory.SITE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CATEGORY_LAST_MODIFICATION_DATE() As Date
            Get
                Return CType(Me(Me.tablecategory.CATEGORY_LAST_MODIFICATION_DATEColumn),Date)
            End Get
            Set
                Me(Me.tablecategory.CATEGORY_LAST_MODIFICATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCATEGORY_DESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tablecategory.CATEGORY_DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCATEGORY_DESCRIPTIONNull()
            Me(Me.tablecategory.CATEGORY_DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getl_course_categoryRows() As l_course_categoryRow()
            If (Me.Table.ChildRelations("FK_l_course_category_category") Is Nothing) Then
                Return New l_course_categoryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_l_course_category_category")),l_course_categoryRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetsiteRows() As siteRow()
            If (Me.Table.ChildRelations("category_site") Is Nothing) Then
                Return New siteRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("category_site")),siteRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class scheduleRow
        Inherits Global.System.Data.DataRow
        
        Private tableschedule As scheduleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschedule = CType(Me.Table,scheduleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCHEDULE_ID() As Long
            Get
                Return CType(Me(Me.tableschedule.SCHEDULE_IDColumn),Long)
            End Get
            Set
                Me(Me.tableschedule.SCHEDULE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCHEDULE_TYPE() As Integer
            Get
                Return CType(Me(Me.tableschedule.SCHEDULE_TYPEColumn),Integer)
            End Get
            Set
                Me(Me.tableschedule.SCHEDULE_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCHEDULE_START() As Date
            Get
                Return CType(Me(Me.tableschedule.SCHEDULE_STARTColumn),Date)
            End Get
            Set
                Me(Me.tableschedule.SCHEDULE_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCHEDULE_END() As Date
            Get
                Return CType(Me(Me.tableschedule.SCHEDULE_ENDColumn),Date)
            End Get
            Set
                Me(Me.tableschedule.SCHEDULE_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_ID() As Long
            Get
                Return CType(Me(Me.tableschedule.COURSE_IDColumn),Long)
            End Get
            Set
                Me(Me.tableschedule.COURSE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCHEDULE_STATUS() As Integer
            Get
                Return CType(Me(Me.tableschedule.SCHEDULE_STATUSColumn),Integer)
            End Get
            Set
                Me(Me.tableschedule.SCHEDULE_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCHEDULE_LAST_MODIFICATION_DATE() As Date
            Get
                Return CType(Me(Me.tableschedule.SCHEDULE_LAST_MODIFICATION_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableschedule.SCHEDULE_LAST_MODIFICATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCHEDULE_NOTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.SCHEDULE_NOTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCHEDULE_NOTE' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.SCHEDULE_NOTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMPLOYEE_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableschedule.EMPLOYEE_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMPLOYEE_ID' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.EMPLOYEE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INSCRIPTION_COUNT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableschedule.INSCRIPTION_COUNTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INSCRIPTION_COUNT' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.INSCRIPTION_COUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COURSE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.COURSE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COURSE_NAME' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.COURSE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMPLOYEE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.EMPLOYEE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMPLOYEE_NAME' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.EMPLOYEE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property courseRow() As courseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_schedule_course")),courseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_schedule_course"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clientRow() As clientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_schedule_client")),clientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_schedule_client"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSCHEDULE_NOTENull() As Boolean
            Return Me.IsNull(Me.tableschedule.SCHEDULE_NOTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSCHEDULE_NOTENull()
            Me(Me.tableschedule.SCHEDULE_NOTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMPLOYEE_IDNull() As Boolean
            Return Me.IsNull(Me.tableschedule.EMPLOYEE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMPLOYEE_IDNull()
            Me(Me.tableschedule.EMPLOYEE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINSCRIPTION_COUNTNull() As Boolean
            Return Me.IsNull(Me.tableschedule.INSCRIPTION_COUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINSCRIPTION_COUNTNull()
            Me(Me.tableschedule.INSCRIPTION_COUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOURSE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableschedule.COURSE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOURSE_NAMENull()
            Me(Me.tableschedule.COURSE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMPLOYEE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableschedule.EMPLOYEE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMPLOYEE_NAMENull()
            Me(Me.tableschedule.EMPLOYEE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getl_schedule_clientRows() As l_schedule_clientRow()
            If (Me.Table.ChildRelations("FK_l_schedule_client_schedule") Is Nothing) Then
                Return New l_schedule_clientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_l_schedule_client_schedule")),l_schedule_clientRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class l_item_zoneRow
        Inherits Global.System.Data.DataRow
        
        Private tablel_item_zone As l_item_zoneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablel_item_zone = CType(Me.Table,l_item_zoneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property item_zone_id() As ULong
            Get
                Return CType(Me(Me.tablel_item_zone.item_zone_idColumn),ULong)
            End Get
            Set
                Me(Me.tablel_item_zone.item_zone_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property item_id() As Long
            Get
                Return CType(Me(Me.tablel_item_zone.item_idColumn),Long)
            End Get
            Set
                Me(Me.tablel_item_zone.item_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property zone_id() As Long
            Get
                Return CType(Me(Me.tablel_item_zone.zone_idColumn),Long)
            End Get
            Set
                Me(Me.tablel_item_zone.zone_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property itemRow() As itemRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_item_zone_item")),itemRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_item_zone_item"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property zoneRow() As zoneRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_item_zone_zone")),zoneRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_item_zone_zone"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class invoiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableinvoice As invoiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinvoice = CType(Me.Table,invoiceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_ID() As Long
            Get
                Return CType(Me(Me.tableinvoice.INVOICE_IDColumn),Long)
            End Get
            Set
                Me(Me.tableinvoice.INVOICE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_NUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.INVOICE_NUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_NUMBER' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.INVOICE_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_DATE() As Date
            Get
                Return CType(Me(Me.tableinvoice.INVOICE_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableinvoice.INVOICE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_CREATION_DATE() As Date
            Get
                Return CType(Me(Me.tableinvoice.INVOICE_CREATION_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableinvoice.INVOICE_CREATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_LAST_MODIFICATION_DATE() As Date
            Get
                Return CType(Me(Me.tableinvoice.INVOICE_LAST_MODIFICATION_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableinvoice.INVOICE_LAST_MODIFICATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.CLIENT_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT_ID' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.CLIENT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.ITEM_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_ID' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.ITEM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_ITEM_MANUAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.INVOICE_ITEM_MANUALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_ITEM_MANUAL' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.INVOICE_ITEM_MANUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_ITEM_PRICE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.INVOICE_ITEM_PRICEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_ITEM_PRICE' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.INVOICE_ITEM_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_STATUS() As Integer
            Get
                Return CType(Me(Me.tableinvoice.INVOICE_STATUSColumn),Integer)
            End Get
            Set
                Me(Me.tableinvoice.INVOICE_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_SUBTOTAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.INVOICE_SUBTOTALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_SUBTOTAL' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.INVOICE_SUBTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_TAX_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.INVOICE_TAX_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_TAX_1' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.INVOICE_TAX_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_TAX_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.INVOICE_TAX_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_TAX_2' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.INVOICE_TAX_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_TOTAL() As Decimal
            Get
                Return CType(Me(Me.tableinvoice.INVOICE_TOTALColumn),Decimal)
            End Get
            Set
                Me(Me.tableinvoice.INVOICE_TOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_REBATE_AMOUNT() As Decimal
            Get
                Return CType(Me(Me.tableinvoice.INVOICE_REBATE_AMOUNTColumn),Decimal)
            End Get
            Set
                Me(Me.tableinvoice.INVOICE_REBATE_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_REBATE_TYPE() As Byte
            Get
                Return CType(Me(Me.tableinvoice.INVOICE_REBATE_TYPEColumn),Byte)
            End Get
            Set
                Me(Me.tableinvoice.INVOICE_REBATE_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_POINT() As UInteger
            Get
                Return CType(Me(Me.tableinvoice.INVOICE_POINTColumn),UInteger)
            End Get
            Set
                Me(Me.tableinvoice.INVOICE_POINTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clientRow() As clientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_invoice_client")),clientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_invoice_client"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property itemRow() As itemRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_invoice_item")),itemRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_invoice_item"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINVOICE_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableinvoice.INVOICE_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINVOICE_NUMBERNull()
            Me(Me.tableinvoice.INVOICE_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_IDNull() As Boolean
            Return Me.IsNull(Me.tableinvoice.CLIENT_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_IDNull()
            Me(Me.tableinvoice.CLIENT_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsITEM_IDNull() As Boolean
            Return Me.IsNull(Me.tableinvoice.ITEM_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetITEM_IDNull()
            Me(Me.tableinvoice.ITEM_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINVOICE_ITEM_MANUALNull() As Boolean
            Return Me.IsNull(Me.tableinvoice.INVOICE_ITEM_MANUALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINVOICE_ITEM_MANUALNull()
            Me(Me.tableinvoice.INVOICE_ITEM_MANUALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINVOICE_ITEM_PRICENull() As Boolean
            Return Me.IsNull(Me.tableinvoice.INVOICE_ITEM_PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINVOICE_ITEM_PRICENull()
            Me(Me.tableinvoice.INVOICE_ITEM_PRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINVOICE_SUBTOTALNull() As Boolean
            Return Me.IsNull(Me.tableinvoice.INVOICE_SUBTOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINVOICE_SUBTOTALNull()
            Me(Me.tableinvoice.INVOICE_SUBTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINVOICE_TAX_1Null() As Boolean
            Return Me.IsNull(Me.tableinvoice.INVOICE_TAX_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINVOICE_TAX_1Null()
            Me(Me.tableinvoice.INVOICE_TAX_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINVOICE_TAX_2Null() As Boolean
            Return Me.IsNull(Me.tableinvoice.INVOICE_TAX_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINVOICE_TAX_2Null()
            Me(Me.tableinvoice.INVOICE_TAX_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getl_item_clientRows() As l_item_clientRow()
            If (Me.Table.ChildRelations("FK_l_item_client_invoice") Is Nothing) Then
                Return New l_item_clientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_l_item_client_invoice")),l_item_clientRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettransactionRows() As transactionRow()
            If (Me.Table.ChildRelations("FK_transaction_invoice") Is Nothing) Then
                Return New transactionRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_transaction_invoice")),transactionRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class l_item_clientRow
        Inherits Global.System.Data.DataRow
        
        Private tablel_item_client As l_item_clientDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablel_item_client = CType(Me.Table,l_item_clientDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_CLIENT_ID() As Long
            Get
                Return CType(Me(Me.tablel_item_client.ITEM_CLIENT_IDColumn),Long)
            End Get
            Set
                Me(Me.tablel_item_client.ITEM_CLIENT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_ID() As Long
            Get
                Return CType(Me(Me.tablel_item_client.ITEM_IDColumn),Long)
            End Get
            Set
                Me(Me.tablel_item_client.ITEM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_ID() As Long
            Get
                Return CType(Me(Me.tablel_item_client.CLIENT_IDColumn),Long)
            End Get
            Set
                Me(Me.tablel_item_client.CLIENT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXPIRE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablel_item_client.EXPIRE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPIRE_DATE' in table 'l_item_client' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablel_item_client.EXPIRE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablel_item_client.INVOICE_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_ID' in table 'l_item_client' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablel_item_client.INVOICE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clientRow() As clientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_l_item_client_client")),clientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_l_item_client_client"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property invoiceRow() As invoiceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_l_item_client_invoice")),invoiceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_l_item_client_invoice"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property itemRow() As itemRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_l_item_client_item")),itemRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_l_item_client_item"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property l_course_clientRow() As l_course_clientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_l_course_client_item_client")),l_course_clientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_l_course_client_item_client"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property l_schedule_clientRow() As l_schedule_clientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_l_schedule_client_item_client")),l_schedule_clientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_l_schedule_client_item_client"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEXPIRE_DATENull() As Boolean
            Return Me.IsNull(Me.tablel_item_client.EXPIRE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEXPIRE_DATENull()
            Me(Me.tablel_item_client.EXPIRE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINVOICE_IDNull() As Boolean
            Return Me.IsNull(Me.tablel_item_client.INVOICE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINVOICE_IDNull()
            Me(Me.tablel_item_client.INVOICE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getl_course_clientRows() As l_course_clientRow()
            If (Me.Table.ChildRelations("FK_l_course_client_item_client1") Is Nothing) Then
                Return New l_course_clientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_l_course_client_item_client1")),l_course_clientRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getl_schedule_clientRows() As l_schedule_clientRow()
            If (Me.Table.ChildRelations("FK_l_schedule_client_item_client1") Is Nothing) Then
                Return New l_schedule_clientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_l_schedule_client_item_client1")),l_schedule_clientRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class client_noteRow
        Inherits Global.System.Data.DataRow
        
        Private tableclient_note As client_noteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableclient_note = CType(Me.Table,client_noteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_NOTE_ID() As Long
            Get
                Return CType(Me(Me.tableclient_note.CLIENT_NOTE_IDColumn),Long)
            End Get
            Set
                Me(Me.tableclient_note.CLIENT_NOTE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOTE_DESCRIPTION() As String
            Get
                Return CType(Me(Me.tableclient_note.NOTE_DESCRIPTIONColumn),String)
            End Get
            Set
                Me(Me.tableclient_note.NOTE_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_ID() As Long
            Get
                Return CType(Me(Me.tableclient_note.CLIENT_IDColumn),Long)
            End Get
            Set
                Me(Me.tableclient_note.CLIENT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clientRow() As clientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_client_note_client")),clientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_client_note_client"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ACCOUNTINGRow
        Inherits Global.System.Data.DataRow
        
        Private tableACCOUNTING As ACCOUNTINGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableACCOUNTING = CType(Me.Table,ACCOUNTINGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACCOUNTING_ID() As Long
            Get
                Return CType(Me(Me.tableACCOUNTING.ACCOUNTING_IDColumn),Long)
            End Get
            Set
                Me(Me.tableACCOUNTING.ACCOUNTING_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACCOUNTING_CODE() As String
            Get
                Return CType(Me(Me.tableACCOUNTING.ACCOUNTING_CODEColumn),String)
            End Get
            Set
                Me(Me.tableACCOUNTING.ACCOUNTING_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACCOUNTING_DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableACCOUNTING.ACCOUNTING_DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNTING_DESCRIPTION' in table 'ACCOUNTING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCOUNTING.ACCOUNTING_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACCOUNTING_LAST_MODIFICATION_DATE() As Date
            Get
                Return CType(Me(Me.tableACCOUNTING.ACCOUNTING_LAST_MODIFICATION_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableACCOUNTING.ACCOUNTING_LAST_MODIFICATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACCOUNTING_ACTIVE() As Boolean
            Get
                Return CType(Me(Me.tableACCOUNTING.ACCOUNTING_ACTIVEColumn),Boolean)
            End Get
            Set
                Me(Me.tableACCOUNTING.ACCOUNTING_ACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsACCOUNTING_DESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableACCOUNTING.ACCOUNTING_DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetACCOUNTING_DESCRIPTIONNull()
            Me(Me.tableACCOUNTING.ACCOUNTING_DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetitemRows() As itemRow()
            If (Me.Table.ChildRelations("FK_item_accounting") Is Nothing) Then
                Return New itemRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_item_accounting")),itemRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class transactionRow
        Inherits Global.System.Data.DataRow
        
        Private tabletransaction As transactionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletransaction = CType(Me.Table,transactionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRANSACTION_ID() As Long
            Get
                Return CType(Me(Me.tabletransaction.TRANSACTION_IDColumn),Long)
            End Get
            Set
                Me(Me.tabletransaction.TRANSACTION_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.INVOICE_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_ID' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.INVOICE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.CLIENT_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT_ID' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.CLIENT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRANSACTION_DATE() As Date
            Get
                Return CType(Me(Me.tabletransaction.TRANSACTION_DATEColumn),Date)
            End Get
            Set
                Me(Me.tabletransaction.TRANSACTION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRANSACTION_CREATION_DATE() As Date
            Get
                Return CType(Me(Me.tabletransaction.TRANSACTION_CREATION_DATEColumn),Date)
            End Get
            Set
                Me(Me.tabletransaction.TRANSACTION_CREATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRANSACTION_LAST_MODIFICATION_DATE() As Date
            Get
                Return CType(Me(Me.tabletransaction.TRANSACTION_LAST_MODIFICATION_DATEColumn),Date)
            End Get
            Set
                Me(Me.tabletransaction.TRANSACTION_LAST_MODIFICATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRANSACTION_AMOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.TRANSACTION_AMOUNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRANSACTION_AMOUNT' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.TRANSACTION_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRANSACTION_CONFIRMATION() As String
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.TRANSACTION_CONFIRMATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRANSACTION_CONFIRMATION' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.TRANSACTION_CONFIRMATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRANSACTION_PAYMENT_METHOD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.TRANSACTION_PAYMENT_METHODColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRANSACTION_PAYMENT_METHOD' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.TRANSACTION_PAYMENT_METHODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRANSACTION_PAYMENT_STATUS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.TRANSACTION_PAYMENT_STATUSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRANSACTION_PAYMENT_STATUS' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.TRANSACTION_PAYMENT_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tabletransaction.CLIENT_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT_NAME' in table 'transaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletransaction.CLIENT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clientRow() As clientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_transaction_client")),clientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_transaction_client"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property invoiceRow() As invoiceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_transaction_invoice")),invoiceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_transaction_invoice"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINVOICE_IDNull() As Boolean
            Return Me.IsNull(Me.tabletransaction.INVOICE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINVOICE_IDNull()
            Me(Me.tabletransaction.INVOICE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_IDNull() As Boolean
            Return Me.IsNull(Me.tabletransaction.CLIENT_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_IDNull()
            Me(Me.tabletransaction.CLIENT_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTRANSACTION_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tabletransaction.TRANSACTION_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTRANSACTION_AMOUNTNull()
            Me(Me.tabletransaction.TRANSACTION_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTRANSACTION_CONFIRMATIONNull() As Boolean
            Return Me.IsNull(Me.tabletransaction.TRANSACTION_CONFIRMATIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTRANSACTION_CONFIRMATIONNull()
            Me(Me.tabletransaction.TRANSACTION_CONFIRMATIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTRANSACTION_PAYMENT_METHODNull() As Boolean
            Return Me.IsNull(Me.tabletransaction.TRANSACTION_PAYMENT_METHODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTRANSACTION_PAYMENT_METHODNull()
            Me(Me.tabletransaction.TRANSACTION_PAYMENT_METHODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTRANSACTION_PAYMENT_STATUSNull() As Boolean
            Return Me.IsNull(Me.tabletransaction.TRANSACTION_PAYMENT_STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTRANSACTION_PAYMENT_STATUSNull()
            Me(Me.tabletransaction.TRANSACTION_PAYMENT_STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLIENT_NAMENull() As Boolean
            Return Me.IsNull(Me.tabletransaction.CLIENT_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLIENT_NAMENull()
            Me(Me.tabletransaction.CLIENT_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class siteRow
        Inherits Global.System.Data.DataRow
        
        Private tablesite As siteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesite = CType(Me.Table,siteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITE_ID() As Long
            Get
                Return CType(Me(Me.tablesite.SITE_IDColumn),Long)
            End Get
            Set
                Me(Me.tablesite.SITE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITE_CODE() As String
            Get
                Return CType(Me(Me.tablesite.SITE_CODEColumn),String)
            End Get
            Set
                Me(Me.tablesite.SITE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITE_DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tablesite.SITE_DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SITE_DESCRIPTION' in table 'site' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesite.SITE_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITE_LAST_MODIFICATION_DATE() As Date
            Get
                Return CType(Me(Me.tablesite.SITE_LAST_MODIFICATION_DATEColumn),Date)
            End Get
            Set
                Me(Me.tablesite.SITE_LAST_MODIFICATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITE_ACTIVE() As Boolean
            Get
                Return CType(Me(Me.tablesite.SITE_ACTIVEColumn),Boolean)
            End Get
            Set
                Me(Me.tablesite.SITE_ACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property zoneRow() As zoneRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("zone_site")),zoneRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("zone_site"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clientRow() As clientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("client_site")),clientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("client_site"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property courseRow() As courseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("course_site")),courseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("course_site"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property categoryRow() As categoryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("category_site")),categoryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("category_site"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property itemRow() As itemRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("item_site")),itemRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("item_site"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSITE_DESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tablesite.SITE_DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSITE_DESCRIPTIONNull()
            Me(Me.tablesite.SITE_DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetcourseRows() As courseRow()
            If (Me.Table.ChildRelations("FK_course_site") Is Nothing) Then
                Return New courseRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_course_site")),courseRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetclientRows() As clientRow()
            If (Me.Table.ChildRelations("FK_client_site") Is Nothing) Then
                Return New clientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_client_site")),clientRow())
            End If
        End Function
    End Class
    
    
End Class
End Namespace
