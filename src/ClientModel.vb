Imports System.Linq
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Namespace CoursE
Partial Public Class ClientModel
    Inherits BaseModel

#Region "client"

    ''' <summary>
    ''' Loads every client row through the shared connection, then narrows the table in memory. An
    ''' enum parameter left as Nothing holds its zero value, so the filter is applied only for
    ''' non-zero values. For example, Type = 2 builds the filter "CLIENT_TYPE = 2" from the enum's
    ''' numeric value.
    ''' </summary>
    Public Function GetClientInfo(Optional Type As MvcApplication.ClientType = Nothing, Optional TypeNot As MvcApplication.ClientType = Nothing) As coursedata.clientDataTable
        Dim _adapter As coursedataTableAdapters.clientTableAdapter
        Dim _table As New coursedata.clientDataTable

        _adapter = New coursedataTableAdapters.clientTableAdapter

        _adapter.Connection = _con


        _table = _adapter.GetData()

        If Not IsNothing(Type) Then
            If Type <> Nothing Then
                ' The rows returned by Select still belong to the full table, so each one is
                ' imported into a new typed table and the result holds only the matches.
                Dim foundClient As coursedata.clientRow() = _table.Select("CLIENT_TYPE = " & Type)

                Dim Newtable As New coursedata.clientDataTable
                For Each row In foundClient
                    Newtable.ImportRow(row)
                Next

                _table = Newtable.Copy
            End If
        End If

        ' Runs after the Type filter on the already narrowed table, so both parameters can be
        ' combined, for example to keep one type and drop another.
        If Not IsNothing(TypeNot) Then
            If TypeNot <> Nothing Then
                Dim foundClient As coursedata.clientRow() = _table.Select("CLIENT_TYPE <> " & TypeNot)

                Dim Newtable As New coursedata.clientDataTable
                For Each row In foundClient
                    Newtable.ImportRow(row)
                Next

                _table = Newtable.Copy
            End If
        End If


        Return _table
    End Function

    ''' <summary>
    ''' Returns whatever the adapter's course-id query yields, and does no filtering of its own.
    ''' </summary>
    Public Function GetClientInscription(Course_id As Long) As coursedata.clientDataTable
        Dim _adapter As coursedataTableAdapters.clientTableAdapter
        Dim _table As New coursedata.clientDataTable


        _adapter = New coursedataTableAdapters.clientTableAdapter

        _adapter.Connection = _con

        _table = _adapter.GetDataByCourseId(Course_id)

        Return _table
    End Function

    Public Function GetClientInscriptionBySchedule(Schedule_id As Long) As coursedata.clientDataTable
        Dim _adapter As coursedataTableAdapters.clientTableAdapter
        Dim _table As New coursedata.clientDataTable


        _adapter = New coursedataTableAdapters.clientTableAdapter

        _adapter.Connection = _con

        _table = _adapter.GetDataByScheduleId(Schedule_id)

        Return _table
    End Function

    ''' <summary>
    ''' Fills the whole client table and then looks up the primary key in memory, so the cost grows
    ''' with the table size. Returns Nothing when no row has that id.
    ''' </summary>
    Public Function GetClientInfoDetail(id As Integer) As coursedata.clientRow
        Dim _table As New coursedata.clientDataTable
        Dim _adapter As New coursedataTableAdapters.clientTableAdapter

        _adapter.Connection = _con
        _adapter.Fill(_table)

        Return _table.FindByCLIENT_ID(id)
    End Function


    ''' <summary>
    ''' Matching happens in memory against all loaded clients. The result is an empty array when no
    ''' name and password pair matches.
    ''' </summary>
    Public Function GetLoginValid(UserName As String, Password As String) As coursedata.clientRow()
        Dim _table As New coursedata.clientDataTable
        Dim _adapter As New coursedataTableAdapters.clientTableAdapter

        _adapter.Connection = _con
        _adapter.Fill(_table)
        ' Makes Select compare strings exactly, so "Bob" does not match a stored "bob" in either
        ' column.
        _table.CaseSensitive = True

        ' Both values are quoted by FilterLiteral before they are placed in the DataTable filter
        ' expression.
        Return _table.Select((" CLIENT_USER_NAME = " & FilterLiteral(UserName.ToString) & " AND CLIENT_USER_PASSWORD = " & FilterLiteral(Password.ToString)))
    End Function

    ''' <summary>
    ''' Wraps the value in single quotes and doubles any quote inside it, so O'Neil becomes
    ''' 'O''Neil' in the filter expression.
    ''' </summary>
    Private Shared Function FilterLiteral(value As String) As String
        Return "'" & value.Replace("'", "''") & "'"
    End Function

    ''' <summary>
    ''' A Modified row is written back and the method returns its existing CLIENT_ID. Any other row
    ''' is copied into a fresh table and inserted, and the method returns the id that MySQL
    ''' generated for it. A duplicate key error returns -3, and every other error is rethrown.
    ''' </summary>
    Public Function AddClient(dr As coursedata.clientRow) As Integer
        Dim _adapter As coursedataTableAdapters.clientTableAdapter
        Dim _table As New coursedata.clientDataTable

        _adapter = New coursedataTableAdapters.clientTableAdapter

        _adapter.Connection = _con
        ' Captured before anything opens the connection, so the Finally block closes it only when
        ' this method opened it and leaves a caller's open connection open.
        Dim wasClosed As Boolean = _con.State = ConnectionState.Closed
        Try

            Dim rowaffected As Integer
            If dr.RowState = DataRowState.Modified Then
                rowaffected = _adapter.Update(dr)
                ' Overwrites the update count, so callers get the client id on both paths.
                rowaffected = dr.CLIENT_ID
            Else
                ' The connection is opened explicitly so that the insert and the following SELECT
                ' run on the same MySQL session, which last_insert_id depends on.
                If _con.State = System.Data.ConnectionState.Closed Then
                    _con.Open()
                End If
                ' Passing False leaves the copied row in the Added state, so Update sends an
                ' INSERT for it.
                _table.LoadDataRow(dr.ItemArray, False)
                rowaffected = _adapter.Update(_table)


                Dim _command As MySqlCommand = New MySqlCommand("SELECT last_insert_id()", _con)


                rowaffected = CInt(_command.ExecuteScalar)


            End If

            Return rowaffected
        Catch ex As MySqlException
            ' The -3 sentinel lets callers tell an existing unique value apart from other database
            ' failures.
            If ex.Number = MySqlErrorCode.DuplicateKeyEntry Then
                Return -3
            Else
                Throw ex
            End If
        Catch ex As Exception
            Throw ex
        Finally
            If wasClosed Then _con.Close()
        End Try

    End Function


#End Region

#Region "l_course_client"
    Public Function Getl_course_clientInfo() As coursedata.l_course_clientDataTable
        Dim _adapter As coursedataTableAdapters.l_course_clientTableAdapter
        Dim _table As New coursedata.l_course_clientDataTable

        _adapter = New coursedataTableAdapters.l_course_clientTableAdapter

        _adapter.Connection = _con

        _table = _adapter.GetData()

        Return _table
    End Function


    ''' <summary>
    ''' Loads every link row and then finds the primary key in memory. Returns Nothing when the id
    ''' is absent.
    ''' </summary>
    Public Function Getl_course_clientInfoDetail(id As Integer) As coursedata.l_course_clientRow
        Dim _table As coursedata.l_course_clientDataTable = Getl_course_clientInfo()

        Return _table.FindByCOURSE_CLIENT_ID(id)
    End Function

    Public Function Getl_course_clientByCourseId(id As Integer) As coursedata.l_course_clientDataTable
        Dim _table As coursedata.l_course_clientDataTable
        Dim _adapter As New coursedataTableAdapters.l_course_clientTableAdapter

        _adapter.Connection = _con

        _table = _adapter.GetDataByCourseId(id)

        Return _table
    End Function

    Public Function Getl_course_clientByClientId(id As Integer) As coursedata.l_course_clientDataTable
        Dim _table As coursedata.l_course_clientDataTable
        Dim _adapter As New coursedataTableAdapters.l_course_clientTableAdapter

        _adapter.Connection = _con

        _table = _adapter.GetDataByClientId(id)

        Return _table
    End Function

    ''' <summary>
    ''' Follows the same insert pattern as AddClient, but a Modified row returns the update count
    ''' rather than an id. A duplicate key error is rethrown here, not turned into -3.
    ''' </summary>
    Public Function Addl_course_client(dr As coursedata.l_course_clientRow) As Integer
        Dim _adapter As coursedataTableAdapters.l_course_clientTableAdapter
        Dim _table As New coursedata.l_course_clientDataTable

        _adapter = New coursedataTableAdapters.l_course_clientTableAdapter

        _adapter.Connection = _con
        Dim wasClosed As Boolean = _con.State = ConnectionState.Closed
        Try
            Dim rowaffected As Integer

            If dr.RowState = DataRowState.Modified Then
                rowaffected = _adapter.Update(dr)
            Else
                If _con.State = System.Data.ConnectionState.Closed Then
                    _con.Open()
                End If
                _table.LoadDataRow(dr.ItemArray, False)
                rowaffected = _adapter.Update(_table)


                Dim _command As MySqlCommand = New MySqlCommand("SELECT last_insert_id()", _con)


                rowaffected = CInt(_command.ExecuteScalar)


            End If

            Return rowaffected
        Catch ex As MySqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If wasClosed Then _con.Close()
        End Try

    End Function

    ''' <summary>
    ''' Makes the course's client links match a comma-separated id list. For example, with existing
    ''' links to 3 and 9 and the list "3,5,7", the link to 9 is deleted, 3 is kept, and 5 and 7 are
    ''' inserted, so Update reports 3 affected rows.
    ''' </summary>
    Public Function Updatel_course_client(Course_ID As Integer, Client_ID As String) As Integer
        Dim _adapter As coursedataTableAdapters.l_course_clientTableAdapter
        Dim _table As New coursedata.l_course_clientDataTable

        ' The pieces are not trimmed, so each one must match a stored CLIENT_ID string exactly.
        Dim pieces() As String = Client_ID.Split(",")

        _adapter = New coursedataTableAdapters.l_course_clientTableAdapter

        _adapter.Connection = _con
        Try
            'First delete unused clients
            Dim _course_client As coursedata.l_course_clientDataTable = Getl_course_clientByCourseId(Course_ID)

            ' Delete only marks a fetched row as Deleted and leaves it in the collection, so the
            ' indexes stay valid while the loop runs.
            For i As Integer = 0 To _course_client.Rows.Count - 1
                If Not pieces.Contains(_course_client.Rows.Item(i).Item("CLIENT_ID").ToString) Then
                    _course_client.Rows(i).Delete()
                Else
                    ' Replaces the matched piece with the marker "null", so a client that is
                    ' already linked is not inserted again in the next loop.
                    pieces(Array.IndexOf(pieces, _course_client.Rows.Item(i).Item("CLIENT_ID").ToString)) = "null"
                End If
            Next

            'Second add the element delete from the string
            For i As Integer = 0 To pieces.GetLength(0) - 1
                ' Skips the marker and the empty pieces that an empty string or a trailing comma
                ' leaves behind.
                If pieces(i) <> "null" AndAlso pieces(i) <> "" Then
                    Dim _drclientcourse As coursedata.l_course_clientRow
                    _drclientcourse = _course_client.Newl_course_clientRow
                    _drclientcourse.COURSE_ID = Course_ID
                    ' CLng throws on a piece that is not numeric, and the exception is rethrown
                    ' before Update is reached.
                    _drclientcourse.CLIENT_ID = CLng(pieces(i))

                    _course_client.Addl_course_clientRow(_drclientcourse)
                End If

            Next

            'Third update
            Return _adapter.Update(_course_client)

        Catch ex As MySqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        End Try

    End Function


#End Region

#Region "l_schedule_client"

    Public Function Getl_schedule_clientInfo() As coursedata.l_schedule_clientDataTable
        Dim _adapter As coursedataTableAdapters.l_schedule_clientTableAdapter
        Dim _table As New coursedata.l_schedule_clientDataTable

        _adapter = New coursedataTableAdapters.l_schedule_clientTableAdapter

        _adapter.Connection = _con

        _table = _adapter.GetData()

        Return _table
    End Function

    Public Function Getl_schedule_clientInfoDetail(id As Integer) As coursedata.l_schedule_clientRow
        Dim _table As coursedata.l_schedule_clientDataTable = Getl_schedule_clientInfo()

        Return _table.FindBySCHEDULE_CLIENT_ID(id)
    End Function

    ''' <summary>
    ''' The type value is passed straight through to the adapter's client query as its second
    ''' argument.
    ''' </summary>
    Public Function Getl_schedule_clientByClientId(id As Integer, type As Integer) As coursedata.l_schedule_clientDataTable
        Dim _table As coursedata.l_schedule_clientDataTable
        Dim _adapter As New coursedataTableAdapters.l_schedule_clientTableAdapter

        _adapter.Connection = _con

        _table = _adapter.GetDataByClientId(id, type)

        Return _table
    End Function

    Public Function Getl_schedule_clientByScheduleId(id As Integer) As coursedata.l_schedule_clientDataTable
        Dim _table As coursedata.l_schedule_clientDataTable
        Dim _adapter As New coursedataTableAdapters.l_schedule_clientTableAdapter

        _adapter.Connection = _con

        _table = _adapter.GetDataByScheduleId(id)

        Return _table
    End Function


    ''' <summary>
    ''' Unlike the other add methods, this one neither opens the connection nor reads
    ''' last_insert_id, so it returns the number of rows written rather than a new id.
    ''' </summary>
    Public Function Addl_schedule_client(dr As coursedata.l_schedule_clientRow) As Integer
        Dim _adapter As coursedataTableAdapters.l_schedule_clientTableAdapter
        Dim _table As New coursedata.l_schedule_clientDataTable

        _adapter = New coursedataTableAdapters.l_schedule_clientTableAdapter

        _adapter.Connection = _con
        Try

            Dim rowaffected As Integer
            If dr.RowState = DataRowState.Modified Then
                rowaffected = _adapter.Update(dr)
            Else
                ' The copied row stays in the Added state, so Update inserts it.
                _table.LoadDataRow(dr.ItemArray, False)
                rowaffected = _adapter.Update(_table)
            End If

            Return rowaffected
        Catch ex As MySqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

#Region "New"
    ''' <summary>
    ''' Leaves all connection setup to the BaseModel constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Hands the given MySqlConnection to BaseModel, which lets callers choose the connection this
    ''' model's methods use.
    ''' </summary>
    Public Sub New(connection As MySqlConnection)
        MyBase.New(connection)
    End Sub
#End Region
End Class
End Namespace
