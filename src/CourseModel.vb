' Reads and saves course data through typed coursedata table adapters: courses, their weekly
' schedule rows, the sale item tied to a course, sessions, zones, venues, categories and
' course–category links. Every method builds a fresh adapter, binds it to the shared _con
' connection and either returns the query's table or picks one row by primary key. Save methods
' update a Modified row in place and copy any other row into an empty table so that it is
' inserted. AddCourse and AddSchedule return the record's id, reading it back with last_insert_id;
' the other save methods return the adapter's row count. AddCourse alone opens, wraps in a
' transaction and closes _con itself, while AddSchedule restores the connection's earlier state.
Imports MySql.Data.MySqlClient

Namespace CoursE
''' <summary>
''' Each method uses _con and LogError inherited from BaseModel and keeps no other state on the
''' instance, so every call builds its own adapters and tables and nothing is cached between calls.
''' </summary>
Public Class CourseModel
    Inherits BaseModel

    'Séance 
    Public Function GetScheduleForCourse(ByVal id As Long) As coursedata.scheduleDataTable
        ' The result is whatever the adapter's GetDataByCourseId query returns, replacing the
        ' empty table made here; AddCourse uses this list of stored sessions when it renumbers a
        ' course's schedule.
        Dim dt As New coursedata.scheduleDataTable

        Dim ta As New coursedataTableAdapters.scheduleTableAdapter
        ' Because the adapter shares _con, a call made from inside AddCourse runs on the
        ' connection that is already open for its transaction.
        ta.Connection = _con
        dt = ta.GetDataByCourseId(id)

        Return dt
    End Function

    ''' <summary>
    ''' The type argument goes straight to GetDataByClientId along with the client id, and neither
    ''' value is checked here.
    ''' </summary>
    Public Function GetScheduleForClient(ByVal id As Long, ByVal type As Integer) As coursedata.scheduleDataTable
        Dim dt As New coursedata.scheduleDataTable

        Dim ta As New coursedataTableAdapters.scheduleTableAdapter
        ta.Connection = _con
        dt = ta.GetDataByClientId(id, type)
        Return dt
    End Function

    ''' <summary>
    ''' SCHEDULE_ID has no declared type, so any value is passed late-bound to the adapter query and
    ''' the result is converted to Long.
    ''' </summary>
    Public Function GetCourseBySchedule(ByVal SCHEDULE_ID) As Long
        Dim ta As New coursedataTableAdapters.scheduleTableAdapter
        ta.Connection = _con
        Return ta.GetCourseBySchedule(SCHEDULE_ID)
    End Function

    Public Function GetCourseForSchedule() As coursedata.courseDataTable
        Dim dt As New coursedata.courseDataTable

        Dim ta As New coursedataTableAdapters.courseTableAdapter
        ta.Connection = _con
        dt = ta.GetCourseForSchedule()

        Return dt
    End Function

    ''' <summary>
    ''' Returns the first row of GetDataItemByCourseId, or Nothing when the query finds no item;
    ''' AddCourse relies on that Nothing to choose between creating a new item and reusing the
    ''' stored one.
    ''' </summary>
    Public Function GetItemSeanceCourse(ByVal CourseId As Long) As coursedata.itemRow
        Dim dt As coursedata.itemDataTable

        Dim ta As New coursedataTableAdapters.itemTableAdapter
        ta.Connection = _con
        dt = ta.GetDataItemByCourseId(CourseId)

        If (dt.Rows.Count > 0) Then
            Return dt.Rows(0)
        End If

        Return Nothing
    End Function

    Public Function GetCourseInscription(ByVal ClientId As Long) As coursedata.courseDataTable
        Dim dt As New coursedata.courseDataTable

        Dim ta As New coursedataTableAdapters.courseTableAdapter
        ta.Connection = _con
        dt = ta.GetDataByClientId(ClientId)

        Return dt
    End Function

    Public Function GetCourseByEmployeeId(ByVal EmployeeId As Long) As coursedata.courseDataTable
        Dim dt As New coursedata.courseDataTable

        Dim ta As New coursedataTableAdapters.courseTableAdapter
        ta.Connection = _con
        dt = ta.GetDataByEmployeeId(EmployeeId)

        Return dt
    End Function

    Public Function GetSeanceCourseByEmployee(ByVal EmployeeId As Long) As coursedata.courseDataTable
        Dim dt As New coursedata.courseDataTable

        Dim ta As New coursedataTableAdapters.courseTableAdapter
        ta.Connection = _con
        dt = ta.GetDataSeanceByEmployeeId(EmployeeId)

        Return dt
    End Function

    Public Function GetCourseInfo() As coursedata.courseDataTable
        Dim dt As New coursedata.courseDataTable

        Dim ta As New coursedataTableAdapters.courseTableAdapter
        ta.Connection = _con
        dt = ta.GetData()

        Return dt
    End Function
    ''' <summary>
    ''' Loads the rows with GetDataByCourse_id, then finds the row by primary key with
    ''' FindByCOURSE_ID, so an unknown id returns Nothing rather than throwing.
    ''' </summary>
    Public Function GetCourseInfoDetail(ByVal id As Integer) As coursedata.courseRow
        Dim dt As coursedata.courseDataTable
        Dim ta As New coursedataTableAdapters.courseTableAdapter
        ta.Connection = _con
        dt = ta.GetDataByCourse_id(id)

        Return dt.FindByCOURSE_ID(id)
    End Function
    ''' <summary>
    ''' Saves one course and keeps its schedule and sale item in step within a single transaction. A
    ''' Modified row is updated and its sessions renumbered; a row in any other state is inserted
    ''' and all of its sessions are created. The item is then created, rewritten or deactivated.
    ''' When COURSE_IS_ITEM is set, iteminfo must contain ACCOUNTING_ID, ITEM_PRICE, ITEM_SALE_START
    ''' and ITEM_SALE_END. Returns the course id.
    ''' </summary>
    Public Function AddCourse(ByVal dr As coursedata.courseRow, ByVal iteminfo As Collection) As Integer
        Dim mTable As New coursedata.courseDataTable
        Dim mAdh As New coursedataTableAdapters.courseTableAdapter
        Dim lastId As Integer
        ' Schedule type for a new course's sessions; the update path writes the literal 1, so both
        ' paths give the same value.
        Dim type As Integer = 1
        mAdh.Connection = _con
        Dim mTA As MySqlTransaction
        ' Open sits outside the Try, so an error here is neither logged nor rolled back; in every
        ' other case the Finally closes _con, so callers always get the connection back closed.
        _con.Open()

        ' The course, schedule and item writes below all run on _con, the connection this
        ' transaction was started on, and Commit comes only after the item step.
        mTA = _con.BeginTransaction

        Dim scheduleAdh As New coursedataTableAdapters.scheduleTableAdapter
        scheduleAdh.Connection = _con

        Try
            If (dr.RowState = DataRowState.Modified) Then
                ' Update returns a row count, not an id, which is why the next line takes the id
                ' from the row itself.
                lastId = mAdh.Update(dr)
                lastId = dr.COURSE_ID

                ''TREATMENT WITH SESSION
                'Recuperer les session liée
                Dim scheduleDuCourse As coursedata.scheduleDataTable = GetScheduleForCourse(dr.COURSE_ID)
                ' Rows in a loaded table start as Unchanged, so Delete only marks them Deleted and
                ' leaves them in the collection. Indices therefore stay stable, and every row from
                ' COURSE_SESSION_COUNT upward becomes a DELETE at the Update. Example: 5 stored
                ' sessions with a count of 3 delete rows 3 and 4.
                If (scheduleDuCourse.Rows.Count > dr.COURSE_SESSION_COUNT) Then
                    'il faut supprimer tous les schedule > COURSE_SESSION_COUNT
                    For j = dr.COURSE_SESSION_COUNT To scheduleDuCourse.Rows.Count - 1
                        scheduleDuCourse.Rows(j).Delete()
                    Next
                End If
                'Update de toutes les lignes à parir de 0
                For i = 0 To dr.COURSE_SESSION_COUNT - 1
                    Dim drSchedule As coursedata.scheduleRow

                    ' Stored rows 0 to count-1 are reused in order and rewritten, and a new row is
                    ' made past the end of them. Example: 3 stored sessions with a count of 5
                    ' rewrite rows 0–2 and create rows 3 and 4.
                    If (i >= scheduleDuCourse.Rows.Count) Then ' -> New ligne
                        drSchedule = scheduleDuCourse.NewscheduleRow
                    Else 'Edition
                        drSchedule = scheduleDuCourse.Rows(i)
                    End If

                    ' Session i starts on the date part of COURSE_DATE_START plus
                    ' COURSE_START_HOUR, moved 7*i days later. For example, i = 2 gives the same
                    ' time of day two weeks after the first session. The end time uses the same
                    ' day with COURSE_END_HOUR.
                    drSchedule.SCHEDULE_START = dr.COURSE_DATE_START.Date.Add(dr.COURSE_START_HOUR).AddDays(7 * i)
                    drSchedule.SCHEDULE_END = dr.COURSE_DATE_START.Date.Add(dr.COURSE_END_HOUR).AddDays(7 * i)
                    drSchedule.SCHEDULE_LAST_MODIFICATION_DATE = Now()
                    drSchedule.SCHEDULE_TYPE = 1
                    drSchedule.SCHEDULE_STATUS = 1
                    drSchedule.COURSE_ID = lastId

                    ' Only rows made in this loop are added to the table, and the check depends on
                    ' such rows having a negative SCHEDULE_ID; reused rows already belong to the
                    ' table and must not be added a second time.
                    If (drSchedule.SCHEDULE_ID < 0) Then
                        scheduleDuCourse.Rows.Add(drSchedule)
                    End If
                Next

                ' A single Update sends the deletions, the rewritten rows and the new rows
                ' together.
                scheduleAdh.Update(scheduleDuCourse)

            Else
                ' LoadDataRow with acceptChanges False puts the copy into the empty table in the
                ' Added state, so Update issues an INSERT. The caller's row is never handed to the
                ' adapter.
                mTable.LoadDataRow(dr.ItemArray, False)
                ' MySQL tracks last_insert_id per connection, so the SELECT must run on the same
                ' _con as the insert to get this course's new id.
                lastId = mAdh.Update(mTable)
                Dim lastIdCmd As New MySqlCommand("SELECT last_insert_id()", _con)
                If _con.State = ConnectionState.Closed Then
                    _con.Open()
                End If
                lastId = lastIdCmd.ExecuteScalar

                'Ajout des schedules
                Dim scheduleDuCourse As New coursedata.scheduleDataTable
                ' A new course gets all COURSE_SESSION_COUNT sessions, one per week, timed by the
                ' same rule as the update path; a count of 0 creates no sessions.
                For i As Integer = 0 To dr.COURSE_SESSION_COUNT - 1
                    Dim drSchedule As coursedata.scheduleRow = scheduleDuCourse.NewscheduleRow
                    drSchedule.SCHEDULE_START = dr.COURSE_DATE_START.Date.Add(dr.COURSE_START_HOUR).AddDays(7 * i)
                    drSchedule.SCHEDULE_END = dr.COURSE_DATE_START.Date.Add(dr.COURSE_END_HOUR).AddDays(7 * i)
                    drSchedule.SCHEDULE_LAST_MODIFICATION_DATE = Now
                    drSchedule.SCHEDULE_TYPE = type
                    drSchedule.SCHEDULE_STATUS = 1
                    ' lastId now holds the value read from last_insert_id, which links each
                    ' session to the course just inserted.
                    drSchedule.COURSE_ID = lastId
                    scheduleDuCourse.Rows.Add(drSchedule)
                Next

                scheduleAdh.Update(scheduleDuCourse)

            End If
            'Gérer toujours l'item
            Dim itemModel As ItemModel
            itemModel = New ItemModel(_con)

            Dim isItemNeedsUpdate As Boolean = False
            ' The lookup uses dr.COURSE_ID; Nothing means the course has no sale item yet.
            Dim itemSeance As coursedata.itemRow = GetItemSeanceCourse(dr.COURSE_ID)

            ' For a course sold as an item, a missing item is created first, and the item is then
            ' always rewritten from the course row and iteminfo. Each iteminfo lookup throws if
            ' its key is missing or its value won't convert, which reaches the Catch and rolls
            ' back the whole course save.
            If dr.COURSE_IS_ITEM Then
                isItemNeedsUpdate = True
                If IsNothing(itemSeance) Then
                    Dim itemTable = New coursedata.itemDataTable
                    itemSeance = itemTable.NewitemRow
                End If

                itemSeance.ITEM_ACTIVE = True
                itemSeance.COURSE_ID = lastId
                itemSeance.ITEM_VALIDITY_PERIOD = 0
                itemSeance.ITEM_MULTI = False
                itemSeance.ITEM_COURSE_COUNT = 0
                itemSeance.ITEM_UPC_CODE = ""
                itemSeance.ITEM_CODE = dr.COURSE_CODE
                itemSeance.ITEM_DESCRIPTION = dr.COURSE_DESCRIPTION
                itemSeance.SESSION_ID = dr.SESSION_ID
                ' SITE_ID is optional. A null on the course is copied as a null instead of being
                ' read, because reading a null typed-dataset column throws.
                If Not dr.IsSITE_IDNull Then
                    itemSeance.SITE_ID = dr.SITE_ID
                Else
                    itemSeance.SetSITE_IDNull()
                End If
                itemSeance.ITEM_LAST_MODIFICATION_DATE = Now()
                itemSeance.ACCOUNTING_ID = CLng(iteminfo.Item("ACCOUNTING_ID"))
                itemSeance.ITEM_PRICE = CDec(iteminfo.Item("ITEM_PRICE"))
                itemSeance.ITEM_SALE_START = CDate(iteminfo.Item("ITEM_SALE_START"))
                itemSeance.ITEM_SALE_END = CDate(iteminfo.Item("ITEM_SALE_END"))
            Else
                ' When the course is no longer an item, an existing item is kept but set inactive
                ' instead of being deleted; if there is no item, nothing is written.
                If Not IsNothing(itemSeance) Then
                    isItemNeedsUpdate = True
                    If itemSeance.ITEM_ACTIVE Then
                        itemSeance.ITEM_ACTIVE = False
                    End If
                End If
            End If

            ' The row goes to ItemModel.AddItem on the same _con, and the call is skipped when
            ' there is nothing to save.
            If isItemNeedsUpdate Then
                itemModel.AddItem(itemSeance)
            End If


            ' Commit runs only after the course, schedule and item steps have all succeeded, and
            ' the value returned is the course id.
            mTA.Commit()
            AddCourse = lastId

        Catch ex As MySqlException
            ' Any failure rolls back everything done since BeginTransaction, then logs the error
            ' under the method name and rethrows it to the caller.
            mTA.Rollback()
            LogError(5, "AddCourse", ex.Message, ex.StackTrace)
            Throw ex
        Catch ex As Exception
            mTA.Rollback()
            LogError(5, "AddCourse", ex.Message, ex.StackTrace)
            Throw ex
        Finally
            _con.Close()
        End Try

    End Function


    Public Function GetScheduleInfo() As coursedata.scheduleDataTable
        Dim dt As New coursedata.scheduleDataTable

        Dim ta As New coursedataTableAdapters.scheduleTableAdapter
        ta.Connection = _con
        dt = ta.GetData()

        Return dt
    End Function
    ''' <summary>
    ''' Loads the whole schedule table with GetData and picks one row by primary key; an unknown id
    ''' returns Nothing.
    ''' </summary>
    Public Function GetScheduleInfoDetail(ByVal id As Integer) As coursedata.scheduleRow
        Dim dt As coursedata.scheduleDataTable
        Dim ta As New coursedataTableAdapters.scheduleTableAdapter
        ta.Connection = _con
        dt = ta.GetData

        Return dt.FindBySCHEDULE_ID(id)
    End Function
    ''' <summary>
    ''' Uses the same save rule as AddCourse for a single schedule row, but without a transaction. A
    ''' Modified row is updated and its own SCHEDULE_ID is returned; a row in any other state is
    ''' inserted as a copy, and its new id is read back with last_insert_id.
    ''' </summary>
    Public Function AddSchedule(ByVal dr As coursedata.scheduleRow) As Integer
        Dim mTable As New coursedata.scheduleDataTable
        Dim mAdh As New coursedataTableAdapters.scheduleTableAdapter
        Dim lastId As Integer
        mAdh.Connection = _con

        ' Recording whether _con was closed lets the Finally close it only when this method opened
        ' it. A caller that keeps _con open, for example inside its own transaction, gets it back
        ' still open.
        Dim wasClosed As Boolean = _con.State = ConnectionState.Closed
        Try

            If (dr.RowState = DataRowState.Modified) Then
                lastId = mAdh.Update(dr)
                lastId = dr.SCHEDULE_ID
            Else
                ' The connection is opened here so that the insert and the SELECT last_insert_id()
                ' after it run on the same open connection.
                If _con.State = ConnectionState.Closed Then
                    _con.Open()
                End If
                mTable.LoadDataRow(dr.ItemArray, False)
                lastId = mAdh.Update(mTable)
                Dim lastIdCmd As New MySqlCommand("SELECT last_insert_id()", _con)
                lastId = lastIdCmd.ExecuteScalar
            End If

            AddSchedule = lastId


        Catch ex As MySqlException
            LogError(5, "AddSchedule", ex.Message, ex.StackTrace)
            Throw ex
        Catch ex As Exception
            LogError(5, "AddSchedule", ex.Message, ex.StackTrace)
            Throw ex
        Finally
            If wasClosed Then _con.Close()
        End Try

    End Function


    ''' <summary>
    ''' Returns a coursedata that holds just one freshly loaded table, chosen by name: Session, Zone
    ''' or Venue. Relations are cleared before the tables because they refer to them. Any other name
    ''' returns a dataset with no tables.
    ''' </summary>
    Public Function GetSubInfo(ByVal Table As String) As coursedata
        GetSubInfo = New coursedata
        GetSubInfo.Relations.Clear()
        GetSubInfo.Tables.Clear()

        Select Case Table
            Case "Session"
                GetSubInfo.Tables.Add(GetSessionInfo)
            Case "Zone"
                GetSubInfo.Tables.Add(GetZoneInfo)
            Case "Venue"
                GetSubInfo.Tables.Add(GetVenueInfo)
        End Select
    End Function

    ''' <summary>
    ''' Inserts a copy of each row that is not Nothing, in the order session, zone, venue. The
    ''' result is the row count of the last insert performed, not an id, or -1 when all three rows
    ''' are Nothing. Nothing here undoes earlier inserts if a later one fails.
    ''' </summary>
    Public Function AddSub(ByVal drSession As coursedata.sessionRow, ByVal drZone As coursedata.zoneRow, ByVal drVenue As coursedata.venueRow) As Integer
        Dim msessionTable As New coursedata.sessionDataTable
        Dim mzoneTable As New coursedata.zoneDataTable
        Dim mvenueTable As New coursedata.venueDataTable
        Dim msessionAdh As New coursedataTableAdapters.sessionTableAdapter
        Dim mzoneAdh As New coursedataTableAdapters.zoneTableAdapter
        Dim mvenueAdh As New coursedataTableAdapters.venueTableAdapter
        Dim lastId As Integer

        msessionAdh.Connection = _con
        mzoneAdh.Connection = _con
        mvenueAdh.Connection = _con
        lastId = -1

        Try
            If Not IsNothing(drSession) Then
                ' Same copy-then-insert pattern as AddCourse: the copy enters the empty table as
                ' Added, so even an Unchanged source row is inserted.
                msessionTable.LoadDataRow(drSession.ItemArray, False)
                lastId = msessionAdh.Update(msessionTable)
            End If

            If Not IsNothing(drZone) Then
                mzoneTable.LoadDataRow(drZone.ItemArray, False)
                lastId = mzoneAdh.Update(mzoneTable)
            End If

            If Not IsNothing(drVenue) Then
                mvenueTable.LoadDataRow(drVenue.ItemArray, False)
                lastId = mvenueAdh.Update(mvenueTable)
            End If

        Catch ex As MySqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        End Try

        Return lastId
    End Function

    'Session

    Public Function GetSessionInfo() As coursedata.sessionDataTable
        Dim dt As New coursedata.sessionDataTable

        Dim ta As New coursedataTableAdapters.sessionTableAdapter
        ta.Connection = _con
        dt = ta.GetData()

        Return dt
    End Function
    ''' <summary>
    ''' Loads every session through GetSessionInfo and finds one by primary key, returning Nothing
    ''' when the id is absent.
    ''' </summary>
    Public Function GetSessionInfoDetail(ByVal id As Integer) As coursedata.sessionRow
        Dim dt = GetSessionInfo()

        Return dt.FindBySESSION_ID(id)
    End Function
    ''' <summary>
    ''' Update-or-insert rule shared by AddSession, AddZone, AddVenue, AddCategory and
    ''' AddL_Course_Category: a Modified row is updated in place, and a row in any other state is
    ''' copied into an empty table and inserted. Unlike AddCourse and AddSchedule, these return
    ''' Update's row count, not the id.
    ''' </summary>
    Public Function AddSession(ByVal dr As coursedata.sessionRow) As Integer
        Dim mTable As New coursedata.sessionDataTable
        Dim mAdh As New coursedataTableAdapters.sessionTableAdapter
        Dim lastId As Integer
        mAdh.Connection = _con

        Try

            If (dr.RowState = DataRowState.Modified) Then
                lastId = mAdh.Update(dr)
            Else
                mTable.LoadDataRow(dr.ItemArray, False)
                lastId = mAdh.Update(mTable)
            End If

            AddSession = lastId

        Catch ex As MySqlException
            ' The Catch blocks only rethrow; unlike AddCourse and AddSchedule, this method logs
            ' nothing.
            Throw ex
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    'zone

    Public Function GetZoneInfo() As coursedata.zoneDataTable
        Dim dt As New coursedata.zoneDataTable

        Dim ta As New coursedataTableAdapters.zoneTableAdapter
        ta.Connection = _con
        dt = ta.GetData()

        Return dt
    End Function
    Public Function GetZoneInfoDetail(ByVal id As Integer) As coursedata.zoneRow
        ' Loads every zone and finds one by primary key; an absent id gives Nothing.
        Dim dt = GetZoneInfo()

        Return dt.FindByZONE_ID(id)
    End Function

    ''' <summary>
    ''' Follows AddSession's update-or-insert rule for zone rows and returns the rows affected.
    ''' </summary>
    Public Function AddZone(ByVal dr As coursedata.zoneRow) As Integer
        Dim mTable As New coursedata.zoneDataTable
        Dim mAdh As New coursedataTableAdapters.zoneTableAdapter
        Dim lastId As Integer
        mAdh.Connection = _con

        Try

            If (dr.RowState = DataRowState.Modified) Then
                lastId = mAdh.Update(dr)
            Else
                mTable.LoadDataRow(dr.ItemArray, False)
                lastId = mAdh.Update(mTable)
            End If

            AddZone = lastId

        Catch ex As MySqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        End Try

    End Function
    'Venue

    Public Function GetVenueInfo() As coursedata.venueDataTable
        Dim dt As New coursedata.venueDataTable

        Dim ta As New coursedataTableAdapters.venueTableAdapter
        ta.Connection = _con
        dt = ta.GetData()

        Return dt
    End Function
    Public Function GetVenueInfoDetail(ByVal id As Integer) As coursedata.venueRow
        ' Loads every venue and finds one by primary key; an absent id gives Nothing.
        Dim dt = GetVenueInfo()

        Return dt.FindByVENUE_ID(id)
    End Function
    ''' <summary>
    ''' Follows AddSession's update-or-insert rule for venue rows and returns the rows affected.
    ''' </summary>
    Public Function AddVenue(ByVal dr As coursedata.venueRow) As Integer
        Dim mTable As New coursedata.venueDataTable
        Dim mAdh As New coursedataTableAdapters.venueTableAdapter
        Dim lastId As Integer
        mAdh.Connection = _con

        Try

            If (dr.RowState = DataRowState.Modified) Then
                lastId = mAdh.Update(dr)
            Else
                mTable.LoadDataRow(dr.ItemArray, False)
                lastId = mAdh.Update(mTable)
            End If

            AddVenue = lastId

        Catch ex As MySqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Function GetCategoryInfo() As coursedata.categoryDataTable
        Dim dt As New coursedata.categoryDataTable

        Dim ta As New coursedataTableAdapters.categoryTableAdapter
        ta.Connection = _con
        dt = ta.GetData()

        Return dt
    End Function
    Public Function GetCategoryInfoDetail(ByVal id As Integer) As coursedata.categoryRow
        ' Loads every category and finds one by primary key; an absent id gives Nothing.
        Dim dt = GetCategoryInfo()

        Return dt.FindByCATEGORY_ID(id)
    End Function

    'categories
    Public Function AddCategory(ByVal dr As coursedata.categoryRow) As Integer
        ' Follows AddSession's update-or-insert rule for category rows and returns the rows
        ' affected.
        Dim mTable As New coursedata.categoryDataTable
        Dim mAdh As New coursedataTableAdapters.categoryTableAdapter
        Dim lastId As Integer
        mAdh.Connection = _con

        Try

            If (dr.RowState = DataRowState.Modified) Then
                lastId = mAdh.Update(dr)
            Else
                mTable.LoadDataRow(dr.ItemArray, False)
                lastId = mAdh.Update(mTable)
            End If

            AddCategory = lastId

        Catch ex As MySqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    'l_course_category

    Public Function GetL_Course_CategoryInfo() As coursedata.l_course_categoryDataTable
        Dim dt As New coursedata.l_course_categoryDataTable

        Dim ta As New coursedataTableAdapters.l_course_categoryTableAdapter
        ta.Connection = _con
        dt = ta.GetData()

        Return dt
    End Function

    Public Function GetL_Course_CategoryInfoDetail(ByVal id As Integer) As coursedata.l_course_categoryRow
        ' Loads every course–category link and finds one by its COURSE_CATEGORY_ID key.
        Dim dt = GetL_Course_CategoryInfo()

        Return dt.FindByCOURSE_CATEGORY_ID(id)
    End Function

    ''' <summary>
    ''' UpdateL_Course_Category calls this to load a course's current links before comparing them
    ''' with the requested list.
    ''' </summary>
    Public Function Getl_course_categoryByCourseId(ByVal id As Integer) As coursedata.l_course_categoryDataTable
        Dim dt As coursedata.l_course_categoryDataTable
        Dim ta As New coursedataTableAdapters.l_course_categoryTableAdapter
        ta.Connection = _con
        dt = ta.GetDataByCourseID(id)
        Return dt
    End Function

    Public Function Getl_course_clientByItemClientId(ByVal id As Integer) As coursedata.l_course_clientDataTable
        Dim dt As coursedata.l_course_clientDataTable
        Dim ta As New coursedataTableAdapters.l_course_clientTableAdapter
        ta.Connection = _con
        dt = ta.GetDataByITEM_CLIENT_ID(id)
        Return dt
    End Function

    Public Function Getl_schedule_clientByItemClientId(ByVal id As Integer) As coursedata.l_schedule_clientDataTable
        Dim dt As coursedata.l_schedule_clientDataTable
        Dim ta As New coursedataTableAdapters.l_schedule_clientTableAdapter
        ta.Connection = _con
        dt = ta.GetDataByITEM_CLIENT_ID(id)
        Return dt
    End Function

    Public Function GetscheduleByDate(ByVal vDate As Date) As coursedata.scheduleDataTable
        Dim dt As coursedata.scheduleDataTable
        Dim ta As New coursedataTableAdapters.scheduleTableAdapter
        ta.Connection = _con
        ' vDate is passed unchanged to GetDataByDate.
        dt = ta.GetDataByDate(vDate)
        Return dt
    End Function

    Public Function Getl_schedule_clientByScheduleId(ByVal id As Integer) As coursedata.l_schedule_clientDataTable
        Dim dt As coursedata.l_schedule_clientDataTable
        Dim ta As New coursedataTableAdapters.l_schedule_clientTableAdapter
        ta.Connection = _con
        dt = ta.GetDataByScheduleId(id)
        Return dt
    End Function

    ''' <summary>
    ''' Follows AddSession's update-or-insert rule for link rows, returning the row count and not
    ''' the new id.
    ''' </summary>
    Public Function AddL_Course_Category(ByVal dr As coursedata.l_course_categoryRow) As Integer
        Dim mTable As New coursedata.l_course_categoryDataTable
        Dim mAdh As New coursedataTableAdapters.l_course_categoryTableAdapter
        Dim lastId As Integer
        mAdh.Connection = _con

        Try

            If (dr.RowState = DataRowState.Modified) Then
                lastId = mAdh.Update(dr)
            Else
                mTable.LoadDataRow(dr.ItemArray, False)
                lastId = mAdh.Update(mTable)
            End If

            AddL_Course_Category = lastId

        Catch ex As MySqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Makes a course's category links match the comma-separated Category_ID list. Stored links
    ''' absent from the list are deleted, listed ids not yet stored are inserted, and one Update
    ''' sends both, returning the total rows affected. Example: stored 2 and 5 with input "5,7"
    ''' deletes 2, keeps 5, inserts 7 and returns 2. A list of Nothing deletes every link.
    ''' </summary>
    Public Function UpdateL_Course_Category(Course_ID As Integer, Category_ID As String) As Integer
        Dim mAdh As New coursedataTableAdapters.l_course_categoryTableAdapter

        Dim category As String() = Nothing
        If Not IsNothing(Category_ID) Then
            category = Category_ID.Split(","c)
        End If

        mAdh.Connection = _con
        Try
            Dim oldCategory = Getl_course_categoryByCourseId(Course_ID)
            If IsNothing(category) Then
                For i = 0 To oldCategory.Rows.Count - 1
                    oldCategory.Rows(i).Delete()
                Next
            Else
                For i = 0 To oldCategory.Rows.Count - 1
                    ' Ids are compared as text through ToString, so an entry such as " 7" or "07"
                    ' does not match a stored 7. Loaded rows are only marked by Delete, so index i
                    ' stays valid throughout the loop.
                    If (Not category.Contains(oldCategory.Rows(i)("CATEGORY_ID").ToString)) Then
                        oldCategory.Rows(i).Delete()
                    Else
                        ' A matched entry is overwritten with the string "null" so that the insert
                        ' loop skips it. IndexOf finds only the first occurrence, so if an already
                        ' stored id appears twice in the list, its second copy is inserted.
                        category(Array.IndexOf(category, oldCategory.Rows(i)("CATEGORY_ID").ToString)) = "null"
                    End If
                Next
                For i As Integer = 0 To category.GetLength(0) - 1
                    If category(i) <> "null" Then
                        Dim cat As coursedata.l_course_categoryRow = oldCategory.Newl_course_categoryRow
                        cat.COURSE_ID = Course_ID
                        ' CLng throws on an entry that is not a number, and because no Update has
                        ' run yet, the Catch logs and rethrows without having written anything.
                        cat.CATEGORY_ID = CLng(category(i))
                        cat.COURSE_CATEGORY_LAST_MODIFICATION_DATE = Now
                        oldCategory.Addl_course_categoryRow(cat)
                    End If
                Next
            End If


            UpdateL_Course_Category = mAdh.Update(oldCategory)

        Catch ex As MySqlException
            LogError(5, "UpdateL_Course_Category", ex.Message, ex.StackTrace)
            Throw ex
        Catch ex As Exception
            LogError(5, "UpdateL_Course_Category", ex.Message, ex.StackTrace)
            Throw ex
        End Try

    End Function
    ''' <summary>
    ''' Both constructors just forward to BaseModel; the overload that takes a MySqlConnection
    ''' matches how AddCourse builds ItemModel on _con.
    ''' </summary>
    Public Sub New()
        MyBase.New()

    End Sub
    Public Sub New(ByVal connection As MySqlConnection)
        MyBase.New(connection)
    End Sub
End Class
End Namespace
