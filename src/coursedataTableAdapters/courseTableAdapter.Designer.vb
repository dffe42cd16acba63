Namespace CoursE.coursedataTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class courseTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        
        Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
        
        Private _transaction As Global.MySql.Data.MySqlClient.MySqlTransaction
        
        Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.MySql.Data.MySqlClient.MySqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "course"
            tableMapping.ColumnMappings.Add("COURSE_ID", "COURSE_ID")
            tableMapping.ColumnMappings.Add("COURSE_CODE", "COURSE_CODE")
            tableMapping.ColumnMappings.Add("COURSE_DESCRIPTION", "COURSE_DESCRIPTION")
            tableMapping.ColumnMappings.Add("SITE_ID", "SITE_ID")
            tableMapping.ColumnMappings.Add("ZONE_ID", "ZONE_ID")
            tableMapping.ColumnMappings.Add("VENUE_ID", "VENUE_ID")
            tableMapping.ColumnMappings.Add("EMPLOYEE_ID", "EMPLOYEE_ID")
            tableMapping.ColumnMappings.Add("COURSE_D_O_W", "COURSE_D_O_W")
            tableMapping.ColumnMappings.Add("COURSE_START_HOUR", "COURSE_START_HOUR")
            tableMapping.ColumnMappings.Add("COURSE_END_HOUR", "COURSE_END_HOUR")
            tableMapping.ColumnMappings.Add("COURSE_IS_ITEM", "COURSE_IS_ITEM")
            tableMapping.ColumnMappings.Add("COURSE_NOTE", "COURSE_NOTE")
            tableMapping.ColumnMappings.Add("COURSE_LAST_MODIFICATION_DATE", "COURSE_LAST_MODIFICATION_DATE")
            tableMapping.ColumnMappings.Add("SESSION_ID", "SESSION_ID")
            tableMapping.ColumnMappings.Add("COURSE_CODE_ID", "COURSE_CODE_ID")
            tableMapping.ColumnMappings.Add("COURSE_ACTIVE", "COURSE_ACTIVE")
            tableMapping.ColumnMappings.Add("COURSE_IS_MULTIPASS", "COURSE_IS_MULTIPASS")
            tableMapping.ColumnMappings.Add("COURSE_DATE_START", "COURSE_DATE_START")
            tableMapping.ColumnMappings.Add("COURSE_SESSION_COUNT", "COURSE_SESSION_COUNT")
            tableMapping.ColumnMappings.Add("COURSE_POINT", "COURSE_POINT")
            tableMapping.ColumnMappings.Add("COURSE_IS_LATE_PENALTY", "COURSE_IS_LATE_PENALTY")
            tableMapping.ColumnMappings.Add("COURSE_MAX_INSCRIPTION", "COURSE_MAX_INSCRIPTION")
            tableMapping.ColumnMappings.Add("CATEGORY_LIST", "CATEGORY_LIST")
            tableMapping.ColumnMappings.Add("INSCRIPTION_COUNT", "INSCRIPTION_COUNT")
            tableMapping.ColumnMappings.Add("EMPLOYEE_NAME", "EMPLOYEE_NAME")
            tableMapping.ColumnMappings.Add("VENUE_NAME", "VENUE_NAME")
            tableMapping.ColumnMappings.Add("ZONE_NAME", "ZONE_NAME")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `course` WHERE ((`COURSE_ID` = @Original_COURSE_ID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_COURSE_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "COURSE_ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `course` (`COURSE_CODE`, `COURSE_DESCRIPTION`, `SITE_ID`, `ZONE_ID`,"& _ 
                " `VENUE_ID`, `EMPLOYEE_ID`, `COURSE_D_O_W`, `COURSE_START_HOUR`, `COURSE_END_HOU"& _ 
                "R`, `COURSE_IS_ITEM`, `COURSE_NOTE`, `COURSE_LAST_MODIFICATION_DATE`, `SESSION_I"& _ 
                "D`, `COURSE_CODE_ID`, `COURSE_ACTIVE`, `COURSE_IS_MULTIPASS`, `COURSE_DATE_START"& _ 
                "`, `COURSE_SESSION_COUNT`, `COURSE_POINT`, `COURSE_IS_LATE_PENALTY`, `COURSE_MAX"& _ 
                "_INSCRIPTION`) VALUES (@COURSE_CODE, @COURSE_DESCRIPTION, @SITE_ID, @ZONE_ID, @V"& _ 
                "ENUE_ID, @EMPLOYEE_ID, @COURSE_D_O_W, @COURSE_START_HOUR, @COURSE_END_HOUR, @COU"& _ 
                "RSE_IS_ITEM, @COURSE_NOTE, @COURSE_LAST_MODIFICATION_DATE, @SESSION_ID, @COURSE_"& _ 
                "CODE_ID, @COURSE_ACTIVE, @COURSE_IS_MULTIPASS, @COURSE_DATE_START, @COURSE_SESSI"& _ 
                "ON_COUNT, @COURSE_POINT, @COURSE_IS_LATE_PENALTY, @COURSE_MAX_INSCRIPTION); SELE"& _ 
                "CT LAST_INSERT_ID() AS `COURSE_ID`"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_CODE"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "COURSE_CODE"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_DESCRIPTION"
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "COURSE_DESCRIPTION"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@SITE_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "SITE_ID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ZONE_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "ZONE_ID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@VENUE_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "VENUE_ID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@EMPLOYEE_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "EMPLOYEE_ID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_D_O_W"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "COURSE_D_O_W"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_START_HOUR"
            param.DbType = Global.System.Data.DbType.Time
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Time
            param.IsNullable = true
            param.SourceColumn = "COURSE_START_HOUR"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_END_HOUR"
            param.DbType = Global.System.Data.DbType.Time
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Time
            param.IsNullable = true
            param.SourceColumn = "COURSE_END_HOUR"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_IS_ITEM"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Byte]
            param.IsNullable = true
            param.SourceColumn = "COURSE_IS_ITEM"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_NOTE"
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "COURSE_NOTE"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_LAST_MODIFICATION_DATE"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "COURSE_LAST_MODIFICATION_DATE"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@SESSION_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "SESSION_ID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_CODE_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "COURSE_CODE_ID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_ACTIVE"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "COURSE_ACTIVE"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_IS_MULTIPASS"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Byte]
            param.IsNullable = true
            param.SourceColumn = "COURSE_IS_MULTIPASS"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_DATE_START"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "COURSE_DATE_START"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_SESSION_COUNT"
            param.DbType = Global.System.Data.DbType.Int16
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int16
            param.IsNullable = true
            param.SourceColumn = "COURSE_SESSION_COUNT"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_POINT"
            param.DbType = Global.System.Data.DbType.Int16
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int16
            param.IsNullable = true
            param.SourceColumn = "COURSE_POINT"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_IS_LATE_PENALTY"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Byte]
            param.IsNullable = true
            param.SourceColumn = "COURSE_IS_LATE_PENALTY"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_MAX_INSCRIPTION"
            param.DbType = Global.System.Data.DbType.Int16
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int16
            param.IsNullable = true
            param.SourceColumn = "COURSE_MAX_INSCRIPTION"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `course` SET `COURSE_CODE` = @COURSE_CODE, `COURSE_DESCRIPTION` = @COURSE"& _ 
                "_DESCRIPTION, `SITE_ID` = @SITE_ID, `ZONE_ID` = @ZONE_ID, `VENUE_ID` = @VENUE_ID"& _ 
                ", `EMPLOYEE_ID` = @EMPLOYEE_ID, `COURSE_D_O_W` = @COURSE_D_O_W, `COURSE_START_HO"& _ 
                "UR` = @COURSE_START_HOUR, `COURSE_END_HOUR` = @COURSE_END_HOUR, `COURSE_IS_ITEM`"& _ 
                " = @COURSE_IS_ITEM, `COURSE_NOTE` = @COURSE_NOTE, `COURSE_LAST_MODIFICATION_DATE"& _ 
                "` = @COURSE_LAST_MODIFICATION_DATE, `SESSION_ID` = @SESSION_ID, `COURSE_CODE_ID`"& _ 
                " = @COURSE_CODE_ID, `COURSE_ACTIVE` = @COURSE_ACTIVE, `COURSE_IS_MULTIPASS` = @C"& _ 
                "OURSE_IS_MULTIPASS, `COURSE_DATE_START` = @COURSE_DATE_START, `COURSE_SESSION_CO"& _ 
                "UNT` = @COURSE_SESSION_COUNT, `COURSE_POINT` = @COURSE_POINT, `COURSE_IS_LATE_PE"& _ 
                "NALTY` = @COURSE_IS_LATE_PENALTY, `COURSE_MAX_INSCRIPTION` = @COURSE_MAX_INSCRIP"& _ 
                "TION WHERE ((`COURSE_ID` = @Original_COURSE_ID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_CODE"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "COURSE_CODE"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_DESCRIPTION"
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "COURSE_DESCRIPTION"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@SITE_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "SITE_ID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ZONE_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "ZONE_ID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@VENUE_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "VENUE_ID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@EMPLOYEE_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "EMPLOYEE_ID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_D_O_W"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "COURSE_D_O_W"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_START_HOUR"
            param.DbType = Global.System.Data.DbType.Time
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Time
            param.IsNullable = true
            param.SourceColumn = "COURSE_START_HOUR"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_END_HOUR"
            param.DbType = Global.System.Data.DbType.Time
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Time
            param.IsNullable = true
            param.SourceColumn = "COURSE_END_HOUR"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_IS_ITEM"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Byte]
            param.IsNullable = true
            param.SourceColumn = "COURSE_IS_ITEM"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_NOTE"
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "COURSE_NOTE"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_LAST_MODIFICATION_DATE"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Timestamp
            param.IsNullable = true
            param.SourceColumn = "COURSE_LAST_MODIFICATION_DATE"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@SESSION_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "SESSION_ID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_CODE_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "COURSE_CODE_ID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_ACTIVE"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "COURSE_ACTIVE"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_IS_MULTIPASS"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Byte]
            param.IsNullable = true
            param.SourceColumn = "COURSE_IS_MULTIPASS"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_DATE_START"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "COURSE_DATE_START"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_SESSION_COUNT"
            param.DbType = Global.System.Data.DbType.Int16
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int16
            param.IsNullable = true
            param.SourceColumn = "COURSE_SESSION_COUNT"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_POINT"
            param.DbType = Global.System.Data.DbType.Int16
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int16
            param.IsNullable = true
            param.SourceColumn = "COURSE_POINT"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_IS_LATE_PENALTY"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Byte]
            param.IsNullable = true
            param.SourceColumn = "COURSE_IS_LATE_PENALTY"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_MAX_INSCRIPTION"
            param.DbType = Global.System.Data.DbType.Int16
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int16
            param.IsNullable = true
            param.SourceColumn = "COURSE_MAX_INSCRIPTION"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_COURSE_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "COURSE_ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("courseConnectionString1").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(5) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT course.`COURSE_ID`, course.`COURSE_CODE`, course.`COURSE_DESCRIPTION`, co"& _ 
                "urse.`SITE_ID`, course.`ZONE_ID`, course.`VENUE_ID`, course.`EMPLOYEE_ID`, cours"& _ 
                "e.`COURSE_D_O_W`, course.`COURSE_START_HOUR`, course.`COURSE_END_HOUR`, course.`"& _ 
                "COURSE_IS_ITEM`, course.`COURSE_NOTE`, course.`COURSE_LAST_MODIFICATION_DATE`, c"& _ 
                "ourse.`SESSION_ID`, course.`COURSE_CODE_ID`, course.`COURSE_ACTIVE`, course.`COU"& _ 
                "RSE_IS_MULTIPASS`, course.`COURSE_DATE_START`, course.`COURSE_SESSION_COUNT`, co"& _ 
                "urse.`COURSE_POINT`, course.`COURSE_IS_LATE_PENALTY`, course.`COURSE_MAX_INSCRIP"& _ 
                "TION`, (SELECT CAST(CONCAT(',', GROUP_CONCAT(l_course_category.CATEGORY_ID ORDER"& _ 
                " BY l_course_category.CATEGORY_ID SEPARATOR ','), ',') AS CHAR) FROM l_course_ca"& _ 
                "tegory WHERE l_course_category.COURSE_ID = course.COURSE_ID) AS CATEGORY_LIST, ("& _ 
                "SELECT COUNT(*) FROM l_course_client WHERE l_course_client.COURSE_ID = course.CO"& _ 
                "URSE_ID) AS INSCRIPTION_COUNT, GetClientName(course.EMPLOYEE_ID) AS EMPLOYEE_NAM"& _ 
                "E, (SELECT LEFT(venue.VENUE_CODE, 50) FROM venue WHERE venue.VENUE_ID = course.V"& _ 
                "ENUE_ID) AS VENUE_NAME, (SELECT LEFT(`zone`.ZONE_CODE, 50) FROM `zone` WHERE `zo"& _ 
                "ne`.ZONE_ID = course.ZONE_ID) AS ZONE_NAME FROM `course`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT course.`COURSE_ID`, course.`COURSE_CODE`, course.`COURSE_DESCRIPTION`, co"& _ 
                "urse.`SITE_ID`, course.`ZONE_ID`, course.`VENUE_ID`, course.`EMPLOYEE_ID`, cours"& _ 
                "e.`COURSE_D_O_W`, course.`COURSE_START_HOUR`, course.`COURSE_END_HOUR`, course.`"& _ 
                "COURSE_IS_ITEM`, course.`COURSE_NOTE`, course.`COURSE_LAST_MODIFICATION_DATE`, c"& _ 
                "ourse.`SESSION_ID`, course.`COURSE_CODE_ID`, course.`COURSE_ACTIVE`, course.`COU"& _ 
                "RSE_IS_MULTIPASS`, course.`COURSE_DATE_START`, course.`COURSE_SESSION_COUNT`, co"& _ 
                "urse.`COURSE_POINT`, course.`COURSE_IS_LATE_PENALTY`, course.`COURSE_MAX_INSCRIP"& _ 
                "TION`, (SELECT CAST(CONCAT(',', GROUP_CONCAT(l_course_category.CATEGORY_ID ORDER"& _ 
                " BY l_course_category.CATEGORY_ID SEPARATOR ','), ',') AS CHAR) FROM l_course_ca"& _ 
                "tegory WHERE l_course_category.COURSE_ID = course.COURSE_ID) AS CATEGORY_LIST, ("& _ 
                "SELECT COUNT(*) FROM l_course_client WHERE l_course_client.COURSE_ID = course.CO"& _ 
                "URSE_ID) AS INSCRIPTION_COUNT, GetClientName(course.EMPLOYEE_ID) AS EMPLOYEE_NAM"& _ 
                "E, (SELECT LEFT(venue.VENUE_CODE, 50) FROM venue WHERE venue.VENUE_ID = course.V"& _ 
                "ENUE_ID) AS VENUE_NAME, (SELECT LEFT(`zone`.ZONE_CODE, 50) FROM `zone` WHERE `zo"& _ 
                "ne`.ZONE_ID = course.ZONE_ID) AS ZONE_NAME FROM `course` WHERE (course.COURSE_ID"& _ 
                " = @COURSE_ID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COURSE_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "COURSE_ID"
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT course.`COURSE_ID`, course.`COURSE_CODE`, course.`COURSE_DESCRIPTION`, co"& _ 
                "urse.`SITE_ID`, course.`ZONE_ID`, course.`VENUE_ID`, course.`EMPLOYEE_ID`, cours"& _ 
                "e.`COURSE_D_O_W`, course.`COURSE_START_HOUR`, course.`COURSE_END_HOUR`, course.`"& _ 
                "COURSE_IS_ITEM`, course.`COURSE_NOTE`, course.`COURSE_LAST_MODIFICATION_DATE`, c"& _ 
                "ourse.`SESSION_ID`, course.`COURSE_CODE_ID`, course.`COURSE_ACTIVE`, course.`COU"& _ 
                "RSE_IS_MULTIPASS`, course.`COURSE_DATE_START`, course.`COURSE_SESSION_COUNT`, co"& _ 
                "urse.`COURSE_POINT`, course.`COURSE_IS_LATE_PENALTY`, course.`COURSE_MAX_INSCRIP"& _ 
                "TION`, (SELECT CAST(CONCAT(',', GROUP_CONCAT(l_course_category.CATEGORY_ID ORDER"& _ 
                " BY l_course_category.CATEGORY_ID SEPARATOR ','), ',') AS CHAR) FROM l_course_ca"& _ 
                "tegory WHERE l_course_category.COURSE_ID = course.COURSE_ID) AS CATEGORY_LIST, ("& _ 
                "SELECT COUNT(*) FROM l_course_client WHERE l_course_client.COURSE_ID = course.CO"& _ 
                "URSE_ID) AS INSCRIPTION_COUNT, GetClientName(course.EMPLOYEE_ID) AS EMPLOYEE_NAM"& _ 
                "E, (SELECT LEFT(venue.VENUE_CODE, 50) FROM venue WHERE venue.VENUE_ID = course.V"& _ 
                "ENUE_ID) AS VENUE_NAME, (SELECT LEFT(`zone`.ZONE_CODE, 50) FROM `zone` WHERE `zo"& _ 
                "ne`.ZONE_ID = course.ZONE_ID) AS ZONE_NAME FROM `course` ORDER BY course.COURSE_"& _ 
                "D_O_W, course.COURSE_START_HOUR, course.COURSE_CODE"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT course.`COURSE_ID`, course.`COURSE_CODE`, course.`COURSE_DESCRIPTION`, co"& _ 
                "urse.`SITE_ID`, course.`ZONE_ID`, course.`VENUE_ID`, course.`EMPLOYEE_ID`, cours"& _ 
                "e.`COURSE_D_O_W`, course.`COURSE_START_HOUR`, course.`COURSE_END_HOUR`, course.`"& _ 
                "COURSE_IS_ITEM`, course.`COURSE_NOTE`, course.`COURSE_LAST_MODIFICATION_DATE`, c"& _ 
                "ourse.`SESSION_ID`, course.`COURSE_CODE_ID`, course.`COURSE_ACTIVE`, course.`COU"& _ 
                "RSE_IS_MULTIPASS`, course.`COURSE_DATE_START`, course.`COURSE_SESSION_COUNT`, co"& _ 
                "urse.`COURSE_POINT`, course.`COURSE_IS_LATE_PENALTY`, course.`COURSE_MAX_INSCRIP"& _ 
                "TION`, (SELECT CAST(CONCAT(',', GROUP_CONCAT(l_course_category.CATEGORY_ID ORDER"& _ 
                " BY l_course_category.CATEGORY_ID SEPARATOR ','), ',') AS CHAR) FROM l_course_ca"& _ 
                "tegory WHERE l_course_category.COURSE_ID = course.COURSE_ID) AS CATEGORY_LIST, ("& _ 
                "SELECT COUNT(*) FROM l_course_client WHERE l_course_client.COURSE_ID = course.CO"& _ 
                "URSE_ID) AS INSCRIPTION_COUNT, GetClientName(course.EMPLOYEE_ID) AS EMPLOYEE_NAM"& _ 
                "E, (SELECT LEFT(venue.VENUE_CODE, 50) FROM venue WHERE venue.VENUE_ID = course.V"& _ 
                "ENUE_ID) AS VENUE_NAME, (SELECT LEFT(`zone`.ZONE_CODE, 50) FROM `zone` WHERE `zo"& _ 
                "ne`.ZONE_ID = course.ZONE_ID) AS ZONE_NAME FROM `course` WHERE course.COURSE_ID "& _ 
                "IN (SELECT l_course_client.COURSE_ID FROM l_course_client WHERE l_course_client."& _ 
                "CLIENT_ID = @CLIENT_ID)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CLIENT_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = ""
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT course.`COURSE_ID`, course.`COURSE_CODE`, course.`COURSE_DESCRIPTION`, co"& _ 
                "urse.`SITE_ID`, course.`ZONE_ID`, course.`VENUE_ID`, course.`EMPLOYEE_ID`, cours"& _ 
                "e.`COURSE_D_O_W`, course.`COURSE_START_HOUR`, course.`COURSE_END_HOUR`, course.`"& _ 
                "COURSE_IS_ITEM`, course.`COURSE_NOTE`, course.`COURSE_LAST_MODIFICATION_DATE`, c"& _ 
                "ourse.`SESSION_ID`, course.`COURSE_CODE_ID`, course.`COURSE_ACTIVE`, course.`COU"& _ 
                "RSE_IS_MULTIPASS`, course.`COURSE_DATE_START`, course.`COURSE_SESSION_COUNT`, co"& _ 
                "urse.`COURSE_POINT`, course.`COURSE_IS_LATE_PENALTY`, course.`COURSE_MAX_INSCRIP"& _ 
                "TION`, (SELECT CAST(CONCAT(',', GROUP_CONCAT(l_course_category.CATEGORY_ID ORDER"& _ 
                " BY l_course_category.CATEGORY_ID SEPARATOR ','), ',') AS CHAR) FROM l_course_ca"& _ 
                "tegory WHERE l_course_category.COURSE_ID = course.COURSE_ID) AS CATEGORY_LIST, ("& _ 
                "SELECT COUNT(*) FROM l_course_client WHERE l_course_client.COURSE_ID = course.CO"& _ 
                "URSE_ID) AS INSCRIPTION_COUNT, GetClientName(course.EMPLOYEE_ID) AS EMPLOYEE_NAM"& _ 
                "E, (SELECT LEFT(venue.VENUE_CODE, 50) FROM venue WHERE venue.VENUE_ID = course.V"& _ 
                "ENUE_ID) AS VENUE_NAME, (SELECT LEFT(`zone`.ZONE_CODE, 50) FROM `zone` WHERE `zo"& _ 
                "ne`.ZONE_ID = course.ZONE_ID) AS ZONE_NAME FROM `course` WHERE (course.EMPLOYEE_"& _ 
                "ID = @EMPLOYEE_ID)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@EMPLOYEE_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = "EMPLOYEE_ID"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT course.`COURSE_ID`, course.`COURSE_CODE`, course.`COURSE_DESCRIPTION`, co"& _ 
                "urse.`SITE_ID`, course.`ZONE_ID`, course.`VENUE_ID`, course.`EMPLOYEE_ID`, cours"& _ 
                "e.`COURSE_D_O_W`, course.`COURSE_START_HOUR`, course.`COURSE_END_HOUR`, course.`"& _ 
                "COURSE_IS_ITEM`, course.`COURSE_NOTE`, course.`COURSE_LAST_MODIFICATION_DATE`, c"& _ 
                "ourse.`SESSION_ID`, course.`COURSE_CODE_ID`, course.`COURSE_ACTIVE`, course.`COU"& _ 
                "RSE_IS_MULTIPASS`, course.`COURSE_DATE_START`, course.`COURSE_SESSION_COUNT`, co"& _ 
                "urse.`COURSE_POINT`, course.`COURSE_IS_LATE_PENALTY`, course.`COURSE_MAX_INSCRIP"& _ 
                "TION`, (SELECT CAST(CONCAT(',', GROUP_CONCAT(l_course_category.CATEGORY_ID ORDER"& _ 
                " BY l_course_category.CATEGORY_ID SEPARATOR ','), ',') AS CHAR) FROM l_course_ca"& _ 
                "tegory WHERE l_course_category.COURSE_ID = course.COURSE_ID) AS CATEGORY_LIST, ("& _ 
                "SELECT COUNT(*) FROM l_course_client WHERE l_course_client.COURSE_ID = course.CO"& _ 
                "URSE_ID) AS INSCRIPTION_COUNT, GetClientName(course.EMPLOYEE_ID) AS EMPLOYEE_NAM"& _ 
                "E, (SELECT LEFT(venue.VENUE_CODE, 50) FROM venue WHERE venue.VENUE_ID = course.V"& _ 
                "ENUE_ID) AS VENUE_NAME, (SELECT LEFT(`zone`.ZONE_CODE, 50) FROM `zone` WHERE `zo"& _ 
                "ne`.ZONE_ID = course.ZONE_ID) AS ZONE_NAME FROM `course` WHERE course.COURSE_ID "& _ 
                "IN (SELECT schedule.COURSE_ID FROM schedule WHERE schedule.EMPLOYEE_ID = @EMPLOY"& _ 
                "EE_ID)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@EMPLOYEE_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int64
            param.IsNullable = true
            param.SourceColumn = ""
            Me._commandCollection(5).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As coursedata.courseDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As coursedata.courseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As coursedata.courseDataTable = New coursedata.courseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCourse_id(ByVal dataTable As coursedata.courseDataTable, ByVal COURSE_ID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(COURSE_ID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCourse_id(ByVal COURSE_ID As Long) As coursedata.courseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(COURSE_ID,Long)
            Dim dataTable As coursedata.courseDataTable = New coursedata.courseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillCourseForSchedule(ByVal dataTable As coursedata.courseDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetCourseForSchedule() As coursedata.courseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As coursedata.courseDataTable = New coursedata.courseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByClientId(ByVal dataTable As coursedata.courseDataTable, ByVal CLIENT_ID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(CLIENT_ID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByClientId(ByVal CLIENT_ID As Long) As coursedata.courseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(CLIENT_ID,Long)
            Dim dataTable As coursedata.courseDataTable = New coursedata.courseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByEmployeeId(ByVal dataTable As coursedata.courseDataTable, ByVal EMPLOYEE_ID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(EMPLOYEE_ID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByEmployeeId(ByVal EMPLOYEE_ID As Long) As coursedata.courseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(EMPLOYEE_ID,Long)
            Dim dataTable As coursedata.courseDataTable = New coursedata.courseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillSeanceByEmployeeId(ByVal dataTable As coursedata.courseDataTable, ByVal EMPLOYEE_ID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(EMPLOYEE_ID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataSeanceByEmployeeId(ByVal EMPLOYEE_ID As Long) As coursedata.courseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(EMPLOYEE_ID,Long)
            Dim dataTable As coursedata.courseDataTable = New coursedata.courseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As coursedata.courseDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As coursedata) As Integer
            Return Me.Adapter.Update(dataSet, "course")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
