Imports System.Web.Mvc
Namespace CoursE.CoursE
Partial Public Class ScheduleController
    Inherits BaseController

    ''' <summary>
    ''' Hands the view only the schedule id, stored in ViewData under "Schedule_id"; the view
    ''' renders with no model.
    ''' </summary>
    Function CancelSchedule(ByVal Schedule_id As Long, ByVal status_id As Integer) As ActionResult
        ViewData.Add("Schedule_id", Schedule_id)
        Return View()
    End Function

    ''' <summary>
    ''' Lists today's schedule entries for the scanner page under "scannerseance". GetscheduleByDate
    ''' gets Now.Date, so the time of day is dropped. A caller that RefuseAccess turns down is sent
    ''' to the login page before any data is loaded.
    ''' </summary>
    Function Scanner() As ActionResult
        If Me.RefuseAccess(Nothing) Then
            Return RedirectToAction("Index", "Login")
        End If
        Dim courseModel As New CourseModel
        Dim DT As coursedata.scheduleDataTable = courseModel.GetscheduleByDate(Now.Date)
        ViewData.Add("scannerseance", DT)
        Return View()
    End Function

    ''' <summary>
    ''' Rebuilds the same daily schedule list as the GET action, so the page can show it again after
    ''' each scan.
    ''' </summary>
    <HttpPostAttribute()>
    Function Scanner(collection As FormCollection) As ActionResult
        If Me.RefuseAccess(Nothing) Then
            Return RedirectToAction("Index", "Login")
        End If
        Dim courseModel As New CourseModel
        Dim clientmodel As New ClientModel
        Dim DT As coursedata.scheduleDataTable = courseModel.GetscheduleByDate(Now.Date)
        ' IsNumeric guards the CInt conversion. With a non-numeric CLIENT_ID no "scannerclient"
        ' entry is added, and the view gets only the schedule.
        If IsNumeric(collection.GetValue("CLIENT_ID").AttemptedValue) Then
            Dim client As coursedata.clientRow = clientmodel.GetClientInfoDetail(CInt(collection.GetValue("CLIENT_ID").AttemptedValue))
            ViewData.Add("scannerclient", client)
        End If
        ViewData.Add("scannerseance", DT)
        Return View()
    End Function

    ''' <summary>
    ''' Adds the item held in Session("itemselected") to the session cart. It then attaches every
    ''' course id posted in the comma-separated "Course_id_select" field to that item. Finally it
    ''' clears the selection keys and returns to the schedule page.
    ''' </summary>
    <HttpPostAttribute()>
    Function SetCart(collection As FormCollection) As ActionResult
        ' Without a selected item there is nothing to add, so the cart is left untouched and the
        ' user goes back to the schedule.
        If IsNothing(Session("itemselected")) Then Return RedirectToAction("Index", "Schedule")
        Dim cart As New ShoppingCart
        ' An existing cart is reused so earlier items are kept, and a new empty cart is started
        ' only when none is stored. The same take, change and store-back pattern is used by every
        ' cart action in this controller.
        If Not IsNothing(Session("ShoppingCart")) Then
            cart = Session("ShoppingCart")
            Session.Remove("ShoppingCart")
        End If
        Dim id As Long = CType(Session("itemselected"), coursedata.itemRow).ITEM_ID
        ' Prefixing "" turns a missing field (Nothing) into an empty string, so Split returns one
        ' empty element that the loop skips. For example, "3,,7" splits into "3", "", "7" and adds
        ' courses 3 and 7.
        Dim CoursesIdString As String = "" & collection("Course_id_select")
        Dim courseid() As String = CoursesIdString.Split(",")
        ' AddItem runs before the loop because ITEM_LIST.Count - 1 is read only afterwards. That
        ' way the courses go to the last entry of the list.
        cart.AddItem(id)
        For i As Integer = 0 To courseid.Length - 1 Step 1
            If courseid(i) <> "" Then cart.AddCourse(cart.ITEM_LIST.Count - 1, CType(courseid(i), Long))
        Next
        Session.Add("ShoppingCart", cart)
        ' Clearing the selection keys means the next Index request starts with no pending item or
        ' checked courses.
        Session.Remove("itemselected")
        Session.Remove("itemzoneselected")
        Session.Remove("course_id_checked")
        Return RedirectToAction("Index", "Schedule")
    End Function
    ''' <summary>
    ''' Adds an item by id with no courses attached, using the same session handling and selection
    ''' clean-up as the posted SetCart.
    ''' </summary>
    Function SetCart(ByVal id As Long) As ActionResult
        Dim cart As New ShoppingCart
        If Not IsNothing(Session("ShoppingCart")) Then
            cart = Session("ShoppingCart")
            Session.Remove("ShoppingCart")
        End If
        cart.AddItem(id)
        Session.Add("ShoppingCart", cart)
        Session.Remove("itemselected")
        Session.Remove("itemzoneselected")
        Session.Remove("course_id_checked")
        Return RedirectToAction("Index", "Schedule")
    End Function
    ''' <summary>
    ''' Passes the id straight to cart.RemoveItem and stores the cart back. It clears the pending
    ''' item and zone selection but leaves "course_id_checked" in the session.
    ''' </summary>
    Function DeleteItem(ByVal id As Integer) As ActionResult
        Dim cart As New ShoppingCart
        If Not IsNothing(Session("ShoppingCart")) Then
            cart = Session("ShoppingCart")
            Session.Remove("ShoppingCart")
        End If
        cart.RemoveItem(id)
        Session.Add("ShoppingCart", cart)
        Session.Remove("itemselected")
        Session.Remove("itemzoneselected")
        Return RedirectToAction("Index", "Schedule")
    End Function

    ''' <summary>
    ''' Lets an admin choose the client the cart is for. The access check is given a collection
    ''' holding ClientType.User. The chosen client is then read by Index, which prefers the cart's
    ''' client over the logged-in user when loading inscriptions.
    ''' </summary>
    <HttpPostAttribute()>
    Function SelectClient(Collection As FormCollection) As ActionResult
        Dim accessCollection As New Collection
        accessCollection.Add(ClientType.User)
        If RefuseAccess(accessCollection) Then Return RedirectToAction("Index", "Login")
        Dim cart As New ShoppingCart
        If Not IsNothing(Session("ShoppingCart")) Then
            cart = Session("ShoppingCart")
            Session.Remove("ShoppingCart")
        End If
        ' The posted "Client" value is converted with CInt, and SetClientInfo receives that
        ' integer id.
        cart.SetClientInfo(CInt(Collection.GetValue("Client").AttemptedValue))
        Session.Add("ShoppingCart", cart)
        ' Admin only sets the admin screen mode in TempData and redirects on to Index.
        Return RedirectToAction("Admin", "Schedule")
    End Function
    ''' <summary>
    ''' Builds a course SearchFilter from the posted fields whose names match columns of
    ''' courseDataTable. The filter is stored in the session for Index to apply. Two other keys
    ''' steer the redirect: "screenmode" names an action of this controller, and "redirectto" gives
    ''' "Controller-Action". For example, "Course-Admin" leads to RedirectToAction("Admin",
    ''' "Course"), and it takes precedence over screenmode.
    ''' </summary>
    <HttpPostAttribute()>
    Function SetCourseFilter(collection As FormCollection) As ActionResult
        Dim filter As New SearchFilter
        Dim screenMode As String = "Index"
        Dim redirectMode As String = ""
        Dim redirectModeScreen As String = ""
        For Each keyrow As String In collection.AllKeys
            ' The empty typed table is used only for its column names and data types; it holds no
            ' rows.
            Dim tblCourse As New coursedata.courseDataTable
            If tblCourse.Columns.Contains(keyrow) Then
                Dim typetest As Type = tblCourse.Columns(keyrow).DataType
                Dim elementtype As SearchFilterElement.enumElementType
                ' The column type chooses the match kind. String columns whose name ends in
                ' "_LIST" match against several values, other string columns use a text match, and
                ' every non-string column needs an equal value.
                If typetest Is GetType(String) Then
                    If keyrow.EndsWith("_LIST") Then
                        elementtype = SearchFilterElement.enumElementType.LikeMultipleValue
                    Else
                        elementtype = SearchFilterElement.enumElementType.LikeText
                    End If
                Else
                    elementtype = SearchFilterElement.enumElementType.EqualValue
                End If
                Dim ele As New SearchFilterElement(keyrow, collection.GetValue(keyrow).AttemptedValue, elementtype, False)
                filter.AddElement(ele)
            ElseIf keyrow = "screenmode" Then
                screenMode = collection.GetValue(keyrow).AttemptedValue
            ElseIf keyrow = "redirectto" Then
                ' Str(0) is passed as the controller name and Str(1) as the action name.
                Dim Str() As String = collection.GetValue(keyrow).AttemptedValue.ToString.Split("-")
                redirectModeScreen = Str(0)
                redirectMode = Str(1)
            End If
        Next

        ' A new filter replaces the old one whole. Any field not posted this time no longer
        ' filters the course list.
        If Not IsNothing(Session("CourseFilter")) Then
            Session.Remove("CourseFilter")
        End If
        Session.Add("CourseFilter", filter)
        If redirectModeScreen <> "" Then
            Return RedirectToAction(redirectMode, redirectModeScreen)
        End If
        Return RedirectToAction(screenMode, "Schedule")
    End Function
    ''' <summary>
    ''' Same column-driven filter building as SetCourseFilter, but against clientDataTable. It has
    ''' no "_LIST" case and no redirect keys, and it always returns to the admin screen.
    ''' </summary>
    <HttpPostAttribute()>
    Function SetClientFilter(collection As FormCollection) As ActionResult
        Dim filter As New SearchFilter
        For Each keyrow As String In collection.AllKeys
            Dim tblClient As New coursedata.clientDataTable
            If tblClient.Columns.Contains(keyrow) Then
                Dim typetest As Type = tblClient.Columns(keyrow).DataType
                Dim elementtype As SearchFilterElement.enumElementType
                If typetest Is GetType(String) Then
                    elementtype = SearchFilterElement.enumElementType.LikeText
                Else
                    elementtype = SearchFilterElement.enumElementType.EqualValue
                End If
                Dim ele As New SearchFilterElement(keyrow, collection.GetValue(keyrow).AttemptedValue, elementtype, False)
                filter.AddElement(ele)

            End If
        Next

        If Not IsNothing(Session("ClientFilter")) Then
            Session.Remove("ClientFilter")
        End If
        Session.Add("ClientFilter", filter)

        Return RedirectToAction("Admin", "Schedule")
    End Function
    ''' <summary>
    ''' TempData carries the screen mode across exactly one redirect, and Index reads it and then
    ''' removes it. The Remove comes first because TempData.Add throws if the key already exists.
    ''' </summary>
    Function ClientSelfInscription() As ActionResult
        TempData.Remove("screentype")
        TempData.Add("screentype", MvcApplication.ScheduleScreenModeType.ClientSelf)
        Return RedirectToAction("Index", "Schedule")
    End Function
    ''' <summary>
    ''' Same as ClientSelfInscription, but selects the admin inscription screen mode.
    ''' </summary>
    Function Admin() As ActionResult
        TempData.Remove("screentype")
        TempData.Add("screentype", MvcApplication.ScheduleScreenModeType.AdminInscription)
        Return RedirectToAction("Index", "Schedule")
    End Function
    ''' <summary>
    ''' Gathers everything the schedule page needs. It reads one-shot TempData values (header flag,
    ''' screen mode, message) and applies defaults when they are absent. It loads active courses and
    ''' users, each narrowed by the filters saved in the session. It adds the chosen client's
    ''' inscriptions, today's schedule and the lookup tables from FillForeignTable.
    ''' </summary>
    Function Index() As ActionResult
        If Not IsNothing(TempData("removeheader")) Then
            ViewData.Add("removeheader", TempData("removeheader"))
            TempData.Remove("removeheader")
        Else
            ViewData.Add("removeheader", "shown")
        End If
        If IsNothing(TempData("screentype")) Then
            'default value
            ViewData.Add("screentype", MvcApplication.ScheduleScreenModeType.ClientInscription)
        Else
            ViewData.Add("screentype", TempData("screentype"))
            TempData.Remove("screentype")
        End If
        If Not IsNothing(TempData("Message")) Then
            ViewData.Add("Message", TempData("Message"))
            TempData.Remove("Message")
        End If
        Dim courseModel As New CourseModel
        Dim clientmodel As New ClientModel
        Dim DT As coursedata.courseDataTable = courseModel.GetCourseForSchedule
        ' Only active courses are listed. A saved course filter is appended with AND: if GetQuery
        ' returns X, the row filter becomes " COURSE_ACTIVE = 1  AND X".
        DT.DefaultView.RowFilter = " COURSE_ACTIVE = 1 "
        If Not IsNothing(Session("CourseFilter")) Then
            Dim filter As SearchFilter = Session("CourseFilter")
            Dim where As String = filter.GetQuery
            DT.DefaultView.RowFilter &= " AND " & where
        End If
        Dim Clients As coursedata.clientDataTable = clientmodel.GetClientInfo(MvcApplication.ClientType.User, Nothing)
        If Not IsNothing(Session("ClientFilter")) Then
            Dim filter As SearchFilter = Session("ClientFilter")
            Dim where As String = filter.GetQuery
            Clients.DefaultView.RowFilter = where
        End If
        ' A value of -1 means no client is known. The cart's client wins over the logged-in user,
        ' and with neither, the inscription tables are not put in ViewData at all, so the view has
        ' to cope with their absence.
        Dim ClientId As Long = -1
        If Not IsNothing(Session("ShoppingCart")) AndAlso Not IsNothing(CType(Session("ShoppingCart"), ShoppingCart).CLIENT_INFO) Then
            ClientId = CType(Session("ShoppingCart"), ShoppingCart).CLIENT_INFO.CLIENT_ID
        ElseIf Not IsNothing(Session("user_info")) Then
            ClientId = CType(Session("user_info"), coursedata.clientRow).CLIENT_ID
        End If
        Dim l_course_client As coursedata.l_course_clientDataTable = Nothing
        Dim scheduleclient As coursedata.scheduleDataTable = Nothing
        If ClientId > -1 Then
            ' The client id is narrowed to Integer here, while GetScheduleForClient receives the
            ' Long value.
            l_course_client = clientmodel.Getl_course_clientByClientId(CInt(ClientId))
            scheduleclient = courseModel.GetScheduleForClient(ClientId, 2)
            ViewData.Add("tableinscription", l_course_client)
            ViewData.Add("tableinscriptionseance", scheduleclient)
        End If
        Dim schedulesel As coursedata.scheduleDataTable = courseModel.GetscheduleByDate(Now.Date)
        ViewData.Add("CourseList", schedulesel)
        ViewData.Add("tableclient", Clients.DefaultView)
        ViewData.Add("tablecourse", DT.DefaultView)
        ' The lookup tables built by FillForeignTable are passed to PutHashToViewData, which
        ' receives the whole hashtable with its view-data keys.
        PutHashToViewData(FillForeignTable())
        Return View()
    End Function
    ''' <summary>
    ''' Gives the same view data as Index, without the header flag or message handling. The course
    ''' view is filtered only by the saved course filter, with no COURSE_ACTIVE = 1 condition, so
    ''' with no filter every course row is visible.
    ''' </summary>
    Function IndexApi() As ActionResult
        If IsNothing(TempData("screentype")) Then
            'default value
            ViewData.Add("screentype", MvcApplication.ScheduleScreenModeType.ClientInscription)
        Else
            ViewData.Add("screentype", TempData("screentype"))
        End If
        Dim courseModel As New CourseModel
        Dim clientmodel As New ClientModel
        Dim DT As coursedata.courseDataTable = courseModel.GetCourseForSchedule
        If Not IsNothing(Session("CourseFilter")) Then
            Dim filter As SearchFilter = Session("CourseFilter")
            Dim where As String = filter.GetQuery
            ' Assigning instead of appending means the saved filter is the whole row filter here.
            DT.DefaultView.RowFilter = where
        End If
        Dim Clients As coursedata.clientDataTable = clientmodel.GetClientInfo(MvcApplication.ClientType.User, Nothing)
        If Not IsNothing(Session("ClientFilter")) Then
            Dim filter As SearchFilter = Session("ClientFilter")
            Dim where As String = filter.GetQuery
            Clients.DefaultView.RowFilter = where
        End If
        Dim ClientId As Long = -1
        If Not IsNothing(Session("ShoppingCart")) AndAlso Not IsNothing(CType(Session("ShoppingCart"), ShoppingCart).CLIENT_INFO) Then
            ClientId = CType(Session("ShoppingCart"), ShoppingCart).CLIENT_INFO.CLIENT_ID
        ElseIf Not IsNothing(Session("user_info")) Then
            ClientId = CType(Session("user_info"), coursedata.clientRow).CLIENT_ID
        End If
        Dim l_course_client As coursedata.l_course_clientDataTable = Nothing
        Dim scheduleclient As coursedata.scheduleDataTable = Nothing
        If ClientId > -1 Then
            l_course_client = clientmodel.Getl_course_clientByClientId(CInt(ClientId))
            scheduleclient = courseModel.GetScheduleForClient(ClientId, 2)
            ViewData.Add("tableinscription", l_course_client)
            ViewData.Add("tableinscriptionseance", scheduleclient)
        End If
        Dim schedulesel As coursedata.scheduleDataTable = courseModel.GetscheduleByDate(Now.Date)
        ViewData.Add("CourseList", schedulesel)
        ViewData.Add("tableclient", Clients.DefaultView)
        ViewData.Add("tablecourse", DT.DefaultView)
        PutHashToViewData(FillForeignTable())
        Return View()
    End Function

    ''' <summary>
    ''' Same data as IndexApi, except that today's schedule list ("CourseList") is not added to
    ''' ViewData.
    ''' </summary>
    Function IndexDemo() As ActionResult
        If IsNothing(TempData("screentype")) Then
            'default value
            ViewData.Add("screentype", MvcApplication.ScheduleScreenModeType.ClientInscription)
        Else
            ViewData.Add("screentype", TempData("screentype"))
        End If
        Dim courseModel As New CourseModel
        Dim clientmodel As New ClientModel
        Dim DT As coursedata.courseDataTable = courseModel.GetCourseForSchedule
        If Not IsNothing(Session("CourseFilter")) Then
            Dim filter As SearchFilter = Session("CourseFilter")
            Dim where As String = filter.GetQuery
            DT.DefaultView.RowFilter = where
        End If
        Dim Clients As coursedata.clientDataTable = clientmodel.GetClientInfo(MvcApplication.ClientType.User, Nothing)
        If Not IsNothing(Session("ClientFilter")) Then
            Dim filter As SearchFilter = Session("ClientFilter")
            Dim where As String = filter.GetQuery
            Clients.DefaultView.RowFilter = where
        End If
        Dim ClientId As Long = -1
        If Not IsNothing(Session("ShoppingCart")) AndAlso Not IsNothing(CType(Session("ShoppingCart"), ShoppingCart).CLIENT_INFO) Then
            ClientId = CType(Session("ShoppingCart"), ShoppingCart).CLIENT_INFO.CLIENT_ID
        ElseIf Not IsNothing(Session("user_info")) Then
            ClientId = CType(Session("user_info"), coursedata.clientRow).CLIENT_ID
        End If
        Dim l_course_client As coursedata.l_course_clientDataTable = Nothing
        Dim scheduleclient As coursedata.scheduleDataTable = Nothing
        If ClientId > -1 Then
            l_course_client = clientmodel.Getl_course_clientByClientId(CInt(ClientId))
            scheduleclient = courseModel.GetScheduleForClient(ClientId, 2)
            ViewData.Add("tableinscription", l_course_client)
            ViewData.Add("tableinscriptionseance", scheduleclient)
        End If
        ViewData.Add("tableclient", Clients.DefaultView)
        ViewData.Add("tablecourse", DT.DefaultView)
        PutHashToViewData(FillForeignTable())
        Return View()
    End Function
    ''' <summary>
    ''' Only the "cartstate" session flag changes. The empty response gives the caller no page to
    ''' render.
    ''' </summary>
    Function SetCartOpen() As ActionResult
        Session.Remove("cartstate")
        Session.Add("cartstate", "open")
        Return New EmptyResult
    End Function
    ''' <summary>
    ''' Counterpart of SetCartOpen, storing "close" under the same session key.
    ''' </summary>
    Function SetCartClose() As ActionResult
        Session.Remove("cartstate")
        Session.Add("cartstate", "close")
        Return New EmptyResult
    End Function

    Function Details(ByVal id As Integer) As ActionResult
        Return View()
    End Function

    Function Create() As ActionResult
        Return View()
    End Function

    <HttpPost()> _
    Function Create(ByVal collection As FormCollection) As ActionResult
        Try
            Return RedirectToAction("Index")
        Catch
            Return View()
        End Try
    End Function

    Function Edit(ByVal id As Integer) As ActionResult
        Return View()
    End Function

    <HttpPost()> _
    Function Edit(ByVal id As Integer, ByVal collection As FormCollection) As ActionResult
        Try
            Return RedirectToAction("Index")
        Catch
            Return View()
        End Try
    End Function

    Function Delete(ByVal id As Integer) As ActionResult
        Return View()
    End Function

    <HttpPost()> _
    Function Delete(ByVal id As Integer, ByVal collection As FormCollection) As ActionResult
        Try
            Return RedirectToAction("Index")
        Catch
            Return View()
        End Try
    End Function

    ''' <summary>
    ''' Builds the lookup tables the schedule views need, keyed by the names they are read under:
    ''' sites, sessions, zones, venues, categories, and employees. The employees are the clients of
    ''' type Teacher. Index and its variants pass the resulting hashtable to PutHashToViewData.
    ''' </summary>
    Public Overrides Function FillForeignTable() As Collections.Hashtable
        Dim hash As New Collections.Hashtable
        Dim courseModel As New CourseModel
        Dim accountsModel As New AccountingModel
        Dim clientmodel As New ClientModel

        Dim searchFilter As New SearchFilter
        If Not IsNothing(Session("ScheduleFilter")) Then
            searchFilter = Session("ScheduleFilter")
        End If

        Dim site As coursedata.siteDataTable = accountsModel.GetSiteInfo
        Dim sessionInfo As coursedata.sessionDataTable = courseModel.GetSessionInfo
        Dim Zone As coursedata.zoneDataTable = courseModel.GetZoneInfo
        Dim Venue As coursedata.venueDataTable = courseModel.GetVenueInfo
        Dim Employee As coursedata.clientDataTable = clientmodel.GetClientInfo(MvcApplication.ClientType.Teacher, Nothing)
        Dim categorie As coursedata.categoryDataTable = courseModel.GetCategoryInfo
        hash.Add("tablesite", site)
        hash.Add("tablesession", sessionInfo)
        hash.Add("tablezone", Zone)
        hash.Add("tablevenue", Venue)
        hash.Add("tableemployee", Employee)
        hash.Add("tablecategory", categorie)

        Return hash
    End Function

    Public Overrides Function AddRow(ByVal dr As DataRow) As Integer


        Return 1
    End Function

End Class
End Namespace
