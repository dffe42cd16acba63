Imports System.Web.Mvc
Imports CoursE.CoursE

Namespace CoursE.CoursE
''' <summary>
''' controlleur du client
''' </summary>
Public Class ClientController
    Inherits BaseController

    ''' <summary>
    ''' Builds a search filter from the posted form and keeps it in session under "ClientFilter",
    ''' where Index and the three Welcome pages read it back. Only form keys that match a column
    ''' name of the client table become filter elements. For example, posting CLIENT_LAST_NAME=abc,
    ''' CLIENT_TYPE=1 and a submit button yields a text element and an equality element, and the
    ''' button key is skipped.
    ''' </summary>
    <HttpPost()> _
    Function SetClientFilter(ByVal collection As FormCollection) As ActionResult
        Dim searchf As New BaseController.SearchFilter

        Dim clienttable As coursedata.clientDataTable
        For Each key In collection.AllKeys
            ' A fresh, empty client table is built only to read the column schema. No rows are
            ' loaded, so this lookup never touches stored data.
            clienttable = New coursedata.clientDataTable

            If clienttable.Columns.Contains(key) Then
                ' The column's data type picks the match kind: String columns get LikeText, and
                ' every other type (numbers, booleans, dates) gets EqualValue.
                Dim dt As Type = clienttable.Columns(key).DataType
                Dim type As BaseController.SearchFilterElement.enumElementType
                If dt Is GetType(String) Then
                    type = BaseController.SearchFilterElement.enumElementType.LikeText

                Else
                    type = BaseController.SearchFilterElement.enumElementType.EqualValue
                End If

                ' AttemptedValue is the raw string exactly as submitted, so the value is not
                ' converted to the column type here.
                Dim el As New BaseController.SearchFilterElement(key, collection.GetValue(key).AttemptedValue, type, False)
                searchf.AddElement(el)

            End If
        Next
        ' Any previous filter is dropped so the new one fully replaces it. A form with no matching
        ' keys still stores a filter with no elements, which discards the earlier criteria.
        If Not IsNothing(Session("ClientFilter")) Then
            Session.Remove("ClientFilter")

        End If

        Session.Add("ClientFilter", searchf)
        ' Redirects to the client list so that page reloads and applies the filter just stored.
        Return RedirectToAction("Index", "Client")

    End Function

    ''' <summary>
    ''' Admin welcome page in AdminCourse mode. It loads the schedulable courses and the clients of
    ''' User type. Each is narrowed by its session filter when one exists, then passed to the view
    ''' along with the lookup tables from FillForeignTable.
    ''' </summary>
    Function Welcome_admin() As ActionResult
        If RefuseAccess() Then
            Return RedirectToAction("Index", "Login")
        End If

        Dim data As New CourseModel

        Dim c As New ClientModel
        ' ViewData.Add throws if the key already exists. That is why "screentype" is removed
        ' before it is added again after PutHashToViewData.
        ViewData.Add("screentype", MvcApplication.ScheduleScreenModeType.AdminCourse)

        Dim crs As coursedata.courseDataTable = data.GetCourseForSchedule()
        If Not IsNothing(Session("CourseFilter")) Then
            Dim fil As BaseController.SearchFilter = Session("CourseFilter")
            Dim str As String = fil.GetQuery()
            ' Only the DataView is filtered, and the underlying table keeps all its rows. The
            ' string from GetQuery must be a valid DataColumn expression, or setting RowFilter
            ' throws.
            crs.DefaultView.RowFilter = str
        End If

        Dim clt As coursedata.clientDataTable = c.GetClientInfo(MvcApplication.ClientType.User)

        If Not IsNothing(Session("ClientFilter")) Then
            Dim fil As BaseController.SearchFilter = Session("ClientFilter")
            Dim str As String = fil.GetQuery()
            clt.DefaultView.RowFilter = str
        End If
        ' The filtered DefaultView is passed rather than the table, so the view sees only the
        ' matching rows.
        ViewData.Add("tableclient", clt.DefaultView)
        ViewData.Add("tablecourse", crs.DefaultView)

        PutHashToViewData(FillForeignTable)
        ViewData.Remove("screentype")
        ViewData.Add("screentype", MvcApplication.ScheduleScreenModeType.AdminCourse)


        Return View()

    End Function

    ''' <summary>
    ''' Client welcome page in ClientSelf mode. It shows the same filtered course and client views,
    ''' plus the logged-in client's course enrollments and scheduled sessions.
    ''' </summary>
    Function Welcome_client() As ActionResult
        If RefuseAccess() Then
            Return RedirectToAction("Index", "Login")
        End If

        Dim data As New CourseModel

        Dim c As New ClientModel
        ViewData.Add("screentype", MvcApplication.ScheduleScreenModeType.ClientSelf)

        Dim crs As coursedata.courseDataTable = data.GetCourseForSchedule()
        If Not IsNothing(Session("CourseFilter")) Then
            Dim fil As BaseController.SearchFilter = Session("CourseFilter")
            Dim str As String = fil.GetQuery()
            crs.DefaultView.RowFilter = str
        End If

        Dim clt As coursedata.clientDataTable = c.GetClientInfo(MvcApplication.ClientType.User)

        If Not IsNothing(Session("ClientFilter")) Then
            Dim fil As BaseController.SearchFilter = Session("ClientFilter")
            Dim str As String = fil.GetQuery()
            clt.DefaultView.RowFilter = str
        End If
        ' Requires Session("user_info") to hold a clientRow set at login. Without it, reading
        ' CLIENT_ID on Nothing throws a NullReferenceException.
        Dim clientid As Int64 = CType(Session("user_info"), 
                                 coursedata.clientRow).CLIENT_ID
        Dim inscriptcourse As coursedata.l_course_clientDataTable = Nothing
        Dim seance As coursedata.scheduleDataTable = Nothing

        ' CInt narrows the Int64 id and raises an OverflowException for ids beyond the Int32
        ' range.
        inscriptcourse = c.Getl_course_clientByClientId(CInt(clientid))
        ' The argument 2 is the same one Details passes when it builds its "inscriptionseance"
        ' list.
        seance = data.GetScheduleForClient(clientid, 2)
        ViewData.Add("tableinscription", inscriptcourse)
        ViewData.Add("tableinscriptionseance", seance)

        ViewData.Add("tableclient", clt.DefaultView)
        ViewData.Add("tablecourse", crs.DefaultView)

        PutHashToViewData(FillForeignTable)
        ViewData.Remove("screentype")
        ViewData.Add("screentype", MvcApplication.ScheduleScreenModeType.ClientSelf)


        Return View()

    End Function

    ''' <summary>
    ''' Teacher welcome page in TeacherPresence mode. The logged-in user's CLIENT_ID is used as the
    ''' employee id to fetch the courses they teach and their sessions.
    ''' </summary>
    Function Welcome_teacher() As ActionResult
        If RefuseAccess() Then
            Return RedirectToAction("Index", "Login")
        End If

        Dim data As New CourseModel

        Dim c As New ClientModel
        ViewData.Add("screentype", MvcApplication.ScheduleScreenModeType.TeacherPresence)

        Dim crs As coursedata.courseDataTable = data.GetCourseForSchedule()
        If Not IsNothing(Session("CourseFilter")) Then
            Dim fil As BaseController.SearchFilter = Session("CourseFilter")
            Dim str As String = fil.GetQuery()
            crs.DefaultView.RowFilter = str
        End If

        Dim clt As coursedata.clientDataTable = c.GetClientInfo(MvcApplication.ClientType.User)

        If Not IsNothing(Session("ClientFilter")) Then
            Dim fil As BaseController.SearchFilter = Session("ClientFilter")
            Dim str As String = fil.GetQuery()
            clt.DefaultView.RowFilter = str
        End If
        Dim clientid As Int64 = CType(Session("user_info"), _
                                  coursedata.clientRow).CLIENT_ID

        Dim inscriptcourse As coursedata.courseDataTable = Nothing
        Dim seance As coursedata.courseDataTable = Nothing
        ' The teacher tables are added only when the id is above -1. Otherwise those ViewData keys
        ' are absent, so the view must cope with their absence.
        If clientid > -1 Then
            inscriptcourse = data.GetCourseByEmployeeId(clientid)
            seance = data.GetSeanceCourseByEmployee(clientid)
            ViewData.Add("tableinscriptionteacher", inscriptcourse)
            ViewData.Add("tableinscriptionseanceteacher", seance)
        End If
        ViewData.Add("tableclient", clt.DefaultView)
        ViewData.Add("tablecourse", crs.DefaultView)

        PutHashToViewData(FillForeignTable)
        ViewData.Remove("screentype")
        ViewData.Add("screentype", MvcApplication.ScheduleScreenModeType.TeacherPresence)


        Return View()

    End Function

    ''' <summary>
    ''' Lists clients of every type, since GetClientInfo is called without a type, narrowed by the
    ''' session client filter if one exists.
    ''' </summary>
    Function Index() As ActionResult
        If RefuseAccess() Then
            Return RedirectToAction("Index", "Login")
        End If

        '*** exemple d'objet d'accès au données
        Dim c As New ClientModel
        Dim clt As coursedata.clientDataTable = _
        c.GetClientInfo()

        If Not IsNothing(Session("ClientFilter")) Then
            Dim fil As BaseController.SearchFilter = Session("ClientFilter")
            Dim str As String = fil.GetQuery()
            clt.DefaultView.RowFilter = str
        End If


        ' Sorting is by CLIENT_TYPE, then first name, then last name. Both the filter and the sort
        ' live on DefaultView, but the table itself is passed on, so the view must read through
        ' DefaultView to see them.
        clt.DefaultView.Sort = "CLIENT_TYPE,CLIENT_FIRST_NAME,CLIENT_LAST_NAME"
        ViewData.Add("tableclient", clt)

        Return View()
    End Function

    ''' <summary>
    ''' Gathers everything shown on one client's detail page: the client row, all sessions, course
    ''' and session enrollments, items, invoices, and the schedule fetched with argument 1 (stored
    ''' as "attendance").
    ''' </summary>
    Function Details(ByVal id As Integer) As ActionResult
        If RefuseAccess() Then
            Return RedirectToAction("Index", "Login")
        End If
        Dim c As New ClientModel
        Dim acc As New AccountingModel
        Dim it As New ItemModel
        Dim crs As New CourseModel

        Dim rowcl As coursedata.clientRow = c.GetClientInfoDetail(id)
        Dim sessionlist As coursedata.sessionDataTable = crs.GetSessionInfo()
        Dim inscriptcourse = crs.GetCourseInscription(id)
        Dim inscriptseance = crs.GetScheduleForClient _
                                (id, 2)
        Dim itemlist = it.GetItemClient(id)
        Dim invoicelist = acc.GetinvoiceByClientId(id)
        Dim teacherschedule = crs.GetScheduleForClient _
                              (id, 1)
        ' The note table is new and empty, so no existing notes are loaded here.
        Dim note As New coursedata.client_noteDataTable

        ViewData.Add("rowclient", rowcl)
        ViewData.Add("inscriptionsession", inscriptcourse)
        ViewData.Add("inscriptionseance", inscriptseance)
        ViewData.Add("item", itemlist)
        ViewData.Add("invoice", invoicelist)
        ViewData.Add("attendance", teacherschedule)
        ViewData.Add("clientnote", note)
        ' The row is also kept in session under "rowclient". The GET Create action removes it so a
        ' new client form does not reuse it.
        Session.Add("rowclient", rowcl)
        ViewData.Add("SessionList", sessionlist)

        ' The first session row's SESSION_ID becomes the preselected session. The value stays -1
        ' when no sessions exist.
        Dim session_select_id As Long = -1
        If sessionlist.Rows.Count > 0 Then
            session_select_id = CLng(sessionlist.Rows(0).Item("SESSION_ID"))
        End If
        ViewData.Add("Session_Selected_Id", session_select_id)


        Return View()

    End Function

    ' GET: /Client/Create

    Function Create() As ActionResult
        If RefuseAccess() Then
            Return RedirectToAction("Index", "Login")
        End If
        ' Prepares a blank client row for the form. The column defaults are set before
        ' NewclientRow so the new row picks them up: User type, active, and PASSWORD_MD5 of 0.
        Dim tbl As New coursedata.clientDataTable
        '*** mise des marqueur indiquant les éléments obligatoires
        tbl.CLIENT_TYPEColumn.DefaultValue = MvcApplication.ClientType.User
        tbl.CLIENT_ACTIVEColumn.DefaultValue = True
        ' Unique applies only to this in-memory table instance, which holds no rows.
        tbl.CLIENT_USER_NAMEColumn.Unique = True
        tbl.PASSWORD_MD5Column.DefaultValue = 0
        Session.Remove("rowclient")
        ViewData.Add("rowclient", tbl.NewclientRow)
        PutHashToViewData(FillForeignTable)
        Return View()
    End Function

    ' POST: /Client/Create
    ''' <summary>
    ''' crée un client
    ''' </summary>
    <HttpPost()> _
    Function Create(ByVal collection As FormCollection) As ActionResult

        ' An empty client table and the posted form are handed to the shared CreateBase routine,
        ' and its result is returned unchanged.
        Dim tbl As New coursedata.clientDataTable

        Return CreateBase(collection, tbl)

    End Function

    ' GET: /Client/Edit/5

    Function Edit(ByVal id As Integer) As ActionResult

        Return View()

    End Function

    ' POST: /Client/Edit/5

    <HttpPost()> _
    Function Edit(ByVal id As Integer, ByVal collection As FormCollection) As ActionResult
        Try
            Return RedirectToAction("Index")
        Catch
            Return View()
        End Try
    End Function

    ' GET: /Client/Delete/5

    Function Delete(ByVal id As Integer) As ActionResult

        Return View()

    End Function

    ' POST: /Client/Delete/5

    <HttpPost()> _
    Function Delete(ByVal id As Integer, ByVal collection As FormCollection) As ActionResult
        Try
            Return RedirectToAction("Index")
        Catch
            Return View()
        End Try
    End Function

    ''' <summary>
    ''' remplis les données concernant les tables étrangères , utilisée pour afficher
    ''' le nom de l'élement lié
    ''' </summary>
    Public Overrides Function FillForeignTable() As Hashtable
        ' Returns the lookup tables the views use to show the names behind foreign keys. It fills
        ' six entries: sites, sessions, zones, venues, categories, and employees.
        Dim ht As New Hashtable
        Dim crsController As New CourseModel
        Dim accController As New AccountingModel
        Dim clientController As New ClientModel
        Dim searchf As New BaseController.SearchFilter
        If Not IsNothing(Session("CourseFilter")) Then
            searchf = Session("CourseFilter")

        End If

        Dim sitetable As coursedata.siteDataTable = accController.GetSiteInfo
        Dim sessiontable As coursedata.sessionDataTable = crsController.GetSessionInfo
        Dim zonetable As coursedata.zoneDataTable = crsController.GetZoneInfo
        Dim venuetable As coursedata.venueDataTable = crsController.GetVenueInfo
        ' The "tableemployee" entry holds clients of Teacher type, not a separate employee table.
        Dim clienttable As coursedata.clientDataTable = clientController.GetClientInfo(MvcApplication.ClientType.Teacher)
        Dim categorytable As coursedata.categoryDataTable = crsController.GetCategoryInfo
        ht.Add("tablesite", sitetable)
        ht.Add("tablesession", sessiontable)
        ht.Add("tablezone", zonetable)
        ht.Add("tablevenue", venuetable)
        ht.Add("tableemployee", clienttable)
        ht.Add("tablecategory", categorytable)

        Return ht
    End Function
    ''' <summary>
    ''' ajoute un client à la database
    ''' </summary>
    ''' <param name="dr">datarow client à ajouter , instance dans laquel on lis
    ''' les données pour créer un objet et ajouter dans la db</param>
    ''' <returns>retourne 1</returns>
    Public Overrides Function AddRow(ByVal dr As DataRow) As Integer
        ' Casts the row to clientRow, which throws an InvalidCastException for any other row type.
        ' The method returns 1 whenever AddClient does not throw.
        Dim cc As New ClientModel

        cc.AddClient(CType(dr, coursedata.clientRow))
        Return 1

    End Function
End Class
End Namespace
