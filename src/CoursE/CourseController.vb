Imports System.Web.Mvc

Namespace CoursE.CoursE
''' <summary>
''' Serves the course list, course details and course creation screens, plus the session, zone,
''' venue and category lookup screens. FillForeignTable, AddRow and addLinkedTable near the end
''' override members of BaseController to supply this controller's tables and save logic.
''' </summary>
Public Class CourseController
    Inherits BaseController

    ''' <summary>
    ''' Builds a SearchFilter from posted fields that match course table columns and keeps it in
    ''' session under CourseFilter, where Index reads it back. Posted keys that are not course
    ''' columns add nothing to the filter.
    ''' </summary>
    <HttpPost()>
    Function SetCourseFilter(ByVal collection As FormCollection) As ActionResult
        Dim sf As New SearchFilter

        For Each Column As String In collection.AllKeys
            ' A new typed course table is created for each posted key only to read column
            ' metadata; it never holds rows.
            Dim dataTable As New coursedata.courseDataTable
            If dataTable.Columns.Contains(Column) Then


                ' The column's .NET type picks the match kind. String columns get text matching,
                ' and string columns whose names end in _LIST get multi-value matching. Any
                ' non-string column, such as a numeric or date one, gets exact equality.
                Dim type = dataTable.Columns(Column).DataType
                Dim eset As SearchFilterElement.enumElementType
                If type Is GetType(String) Then
                    If Column.EndsWith("_LIST") Then
                        eset = SearchFilterElement.enumElementType.LikeMultipleValue
                    Else
                        eset = SearchFilterElement.enumElementType.LikeText
                    End If
                Else
                    eset = SearchFilterElement.enumElementType.EqualValue
                End If
                ' AttemptedValue is the raw posted string and is passed unchanged. The last
                ' argument is False for every element built here.
                Dim sfe As New SearchFilterElement( _
                    Column, collection.GetValue(Column).AttemptedValue, _
                    eset, False)
                sf.AddElement(sfe)
            ElseIf Column.ToUpper = "CATEGORY_ID" Then
                'Gestion spéciale pour le champ l_course_category qui est pas dnas la table course

             

            End If
        Next

        ' The stored filter is replaced outright rather than merged, so a field left out of this
        ' post no longer filters anything.
        If Not IsNothing(Session("CourseFilter")) Then Session.Remove("CourseFilter")
        Session.Add("CourseFilter", sf)
        ' Redirecting to Index lets the list page apply the stored filter on a normal GET.
        Return RedirectToAction("Index", "Course")
    End Function

    Function Attendance(ByVal Schedule_id As Long) As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")

        Dim listingCtrl As coursedata.clientDataTable
        Dim listingModel As New ClientModel
        ' Clients enrolled in the given schedule entry are passed to the view along with the
        ' schedule id. The fixed value Course-Seance is also passed under redirectto.
        listingCtrl = listingModel.GetClientInscriptionBySchedule(Schedule_id)
        ViewData.Add("SCHEDULE_ID", Schedule_id)
        ViewData.Add("scheduleclient", listingCtrl)
        ViewData.Add("redirectto", "Course-Seance")

        Return View()
    End Function

    ''' <summary>
    ''' Lists every course and then narrows only the DataView. The full table is always fetched, and
    ''' the filter applies through RowFilter.
    ''' </summary>
    Function Index() As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")

        Dim listingModel As New CourseModel
        ' Lookup tables from FillForeignTable are put into ViewData before the listing.
        PutHashToViewData(FillForeignTable())
        Dim table As DataTable = listingModel.GetCourseInfo
        If Not IsNothing(Session("CourseFilter")) Then
            Dim sf As SearchFilter = CType(Session("CourseFilter"), SearchFilter)
            Dim filter As String = sf.GetQuery
            ' GetQuery must produce valid DataView filter expression syntax, because setting
            ' RowFilter throws on an expression it cannot parse.
            table.DefaultView.RowFilter = filter
        End If
        ' Sorting by COURSE_CODE applies whether or not a filter is present.
        table.DefaultView.Sort = "COURSE_CODE"
        ViewData.Add("tablecourse", table)
        Return View()
    End Function

    Function Details(id As Integer) As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")


        Dim courseCtrl As New CourseModel
        Dim clientCtrl As New ClientModel

        ' Details gathers the course row, its selected categories, enrolled clients, schedule
        ' entries and the course's seance item for one view.
        Dim courseRow As coursedata.courseRow = courseCtrl.GetCourseInfoDetail(id)
        Dim l_course_categoryTable As coursedata.l_course_categoryDataTable = courseCtrl.Getl_course_categoryByCourseId(id)
        ViewData.Add("rowcategoryselected", l_course_categoryTable)
        ViewData.Add("rowcourse", courseRow)

        ' The loaded row is also kept in session under rowcourse, replacing any row stored there
        ' earlier, so it lasts beyond this request.
        If Not IsNothing(Session("rowcourse")) Then Session.Remove("rowcourse")
        Session.Add("rowcourse", courseRow)

        Dim clientTable As coursedata.clientDataTable = clientCtrl.GetClientInscription(id)
        ViewData.Add("courseinscription", clientTable)

        Dim courseschedule As coursedata.scheduleDataTable = courseCtrl.GetScheduleForCourse(id)
        ViewData.Add("courseschedule", courseschedule)


        Dim ItemInfo As coursedata.itemRow = courseCtrl.GetItemSeanceCourse(id)
        ViewData.Add("rowitemcourse", ItemInfo)

        PutHashToViewData(FillForeignTable())
        Return View()
    End Function

    ''' <summary>
    ''' Infos loads the same course and category data as Details. It loads schedules and the seance
    ''' item only when COURSE_IS_ITEM is true, and it adds the ItemModel table for the course.
    ''' </summary>
    Function Infos(id As Integer) As ActionResult


        Dim courseCtrl As New CourseModel


        Dim courseRow As coursedata.courseRow = courseCtrl.GetCourseInfoDetail(id)
        Dim l_course_categoryTable As coursedata.l_course_categoryDataTable = courseCtrl.Getl_course_categoryByCourseId(id)
        ViewData.Add("rowcategoryselected", l_course_categoryTable)
        ViewData.Add("rowcourse", courseRow)

        ' For a course that is not an item, tableseance and seance_item are never added to
        ' ViewData, so the view must handle their absence.
        If courseRow.COURSE_IS_ITEM Then
            Dim courseschedule As coursedata.scheduleDataTable = courseCtrl.GetScheduleForCourse(courseRow.COURSE_ID)
            ViewData.Add("seance_item", courseCtrl.GetItemSeanceCourse(courseRow.COURSE_ID))
            ViewData.Add("tableseance", courseschedule)
        End If

        If Not IsNothing(Session("rowcourse")) Then Session.Remove("rowcourse")
        Session.Add("rowcourse", courseRow)

        PutHashToViewData(FillForeignTable())
        Dim itemmodel As New ItemModel
        ViewData.Add("tableItem", itemmodel.GetItemInfo(id))
        Return View()
    End Function

    ''' <summary>
    ''' Access is checked against a one-item collection holding ClientType.User, not through the
    ''' parameterless overload that most actions here use.
    ''' </summary>
    Function Create() As ActionResult

        Dim accessCollection As New Collection
        accessCollection.Add(ClientType.User)
        If RefuseAccess(accessCollection) Then Return RedirectToAction("Index", "Login")


        ' The new row is never added to this table; it only carries defaults into the form. Those
        ' defaults are active, not an item, no late penalty, not multipass, day of week 0, zero
        ' maximum inscriptions, one session and zero points.
        Dim table As New coursedata.courseDataTable
        table.COURSE_D_O_WColumn.DefaultValue = 0
        table.COURSE_ACTIVEColumn.DefaultValue = True
        table.COURSE_IS_ITEMColumn.DefaultValue = False
        table.COURSE_IS_LATE_PENALTYColumn.DefaultValue = False
        table.COURSE_IS_MULTIPASSColumn.DefaultValue = False

        table.COURSE_MAX_INSCRIPTIONColumn.DefaultValue = 0
        table.COURSE_SESSION_COUNTColumn.DefaultValue = 1
        table.COURSE_POINTColumn.DefaultValue = 0
        ' This drops any course that Details or Infos left in session, so a previously viewed
        ' course is not carried into the creation form.
        Session.Remove("rowcourse")
        ViewData.Add("rowcourse", table.NewcourseRow)
        Dim l_course_categoryTable As New coursedata.l_course_categoryDataTable
        ViewData.Add("rowcategoryselected", l_course_categoryTable)
        PutHashToViewData(FillForeignTable())
        Return View()
    End Function

    ''' <summary>
    ''' Only the schedule entries of the given course are loaded. No access check runs before
    ''' loading.
    ''' </summary>
    Function Seance(ByVal ID As Long) As ActionResult


       
        Dim courseCtrl As New CourseModel


        
        Dim courseschedule As coursedata.scheduleDataTable = courseCtrl.GetScheduleForCourse(ID)
        ViewData.Add("courseschedule", courseschedule)

        Return View()
    End Function

    ''' <summary>
    ''' The create post collects the extra item fields, parks them in session and hands the form to
    ''' CreateBase together with an empty typed course table.
    ''' </summary>
    <HttpPost()>
    Function Create(ByVal collection As FormCollection) As ActionResult
        Dim accessCollection As New Collection
        accessCollection.Add(ClientType.User)
        If RefuseAccess(accessCollection) Then Return RedirectToAction("Index", "Login")

        Dim l_course_categoryTable As New coursedata.l_course_categoryDataTable()
        ViewData.Add("rowcategoryselected", l_course_categoryTable)

        Dim dataTable As New coursedata.courseDataTable


        ' Any leftover iteminfo from an earlier post that was never consumed is cleared before the
        ' new set is built.
        Session.Remove("iteminfo")
        
        Dim iteminfo As New Collection
        Dim indexInfo As Integer = 0
        ' Every posted key that starts with iteminfo_ is copied with the prefix removed as its
        ' Collection key. For example, iteminfo_PRICE=12 becomes the value "12" under the key
        ' PRICE. Item(index) on a form collection returns a repeated field's values joined by
        ' commas.
        While indexInfo <= collection.Count - 1
            If collection.Keys(indexInfo).StartsWith("iteminfo_") Then
                iteminfo.Add(collection.Item(indexInfo), collection.Keys(indexInfo).Remove(0, "iteminfo_".Length))
            End If
            indexInfo += 1
        End While
        ' The collection is stored before CreateBase is called. AddRow passes it to AddCourse for
        ' course rows and removes it afterwards.
        Session.Add("iteminfo", iteminfo)
        Return CreateBase(collection, dataTable)
    End Function

    Function Edit(ByVal id As Integer) As ActionResult
        Return View()
    End Function

    <HttpPost()>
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

    <HttpPost()>
    Function Delete(ByVal id As Integer, ByVal collection As FormCollection) As ActionResult
        Try

            Return RedirectToAction("Index")
        Catch
            Return View()
        End Try
    End Function


    ''' <summary>
    ''' Here id is a screen name, not a numeric key. The view gets the first table of the DataSet
    ''' that GetSubInfo returns.
    ''' </summary>
    Function SubIndex(ByVal id As String, ByVal Page As String) As ActionResult

        Dim listingCtrl As New CourseModel
        ViewData.Add("PageName", id)
        ViewData.Add("table", listingCtrl.GetSubInfo(id).Tables(0))
        Return View()
    End Function

    ''' <summary>
    ''' ScreenName selects which lookup kind to load; each kind uses its own detail method.
    ''' </summary>
    Function SubDetails(ByVal ScreenName As String, ByVal id As Integer) As ActionResult
        Dim listingCtrl As New CourseModel
        Dim row As DataRow
        Select Case ScreenName
            Case "Session"
                row = listingCtrl.GetSessionInfoDetail(id)

            Case "Zone"
                row = listingCtrl.GetZoneInfoDetail(id)
            Case "Venue"
                row = listingCtrl.GetVenueInfoDetail(id)
            ' For an unrecognised screen name, row stays Nothing and is still passed to the view.
            Case Else
                row = Nothing
        End Select

        ViewData.Add("row", row)
        ViewData.Add("PageName", ScreenName)
        Return View()
    End Function

    Function SubCreate(ByVal id As String) As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")


        ViewData.Add("PageName", id)

        Return View()
    End Function

    ''' <summary>
    ''' Builds an untyped row from the form for the table named by screen_type and checks required
    ''' columns. If every required value is present, it saves the row through AddSub, placing the
    ''' row in the argument slot for its kind.
    ''' </summary>
    <HttpPost()>
    Function SubCreate(ByVal collection As FormCollection) As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")


        Dim listingCtrl As New CourseModel
        Dim datarow As DataRow
        Dim dataTable As DataTable
        Dim sessionTable As New coursedata.sessionDataTable
        Dim zoneTable As New coursedata.zoneDataTable
        Dim venueTable As New coursedata.venueDataTable
        Dim screenType As String = collection("screen_type")
        Select Case screenType
            Case "Session"
                dataTable = sessionTable
            Case "Zone"
                dataTable = zoneTable
            Case "Venue"
                dataTable = venueTable
            ' For an unknown screen type, the table has no columns, so the loop below does nothing
            ' and no column errors are raised.
            Case Else
                dataTable = New DataTable
        End Select

        ' NewRow gives a detached row that already holds each column's DefaultValue. The emptiness
        ' check below tests against those defaults.
        datarow = dataTable.NewRow

        ' Columns whose names end in _ID are skipped, so any posted values for them are ignored.
        For Column As Integer = 0 To dataTable.Columns.Count - 1
            If Not (dataTable.Columns(Column).ColumnName.EndsWith("_ID")) Then

                ' Columns ending in _LAST_MODIFICATION_DATE always get the server's current time,
                ' whatever was posted.
                If dataTable.Columns(Column).ColumnName.EndsWith("_LAST_MODIFICATION_DATE") Then
                    datarow.Item(dataTable.Columns(Column).ColumnName) = Now
                Else
                    ' A non-empty posted string is assigned directly, and the DataRow converts it
                    ' to the column type on assignment. A missing or empty value keeps the
                    ' default. If the column disallows null and that default prints as empty, the
                    ' column is flagged. For example, a required column with no DefaultValue that
                    ' is posted as "" is flagged.
                    If Not IsNothing(collection(dataTable.Columns(Column).ColumnName)) AndAlso
                    collection(dataTable.Columns(Column).ColumnName) <> "" Then
                        datarow.Item(dataTable.Columns(Column).ColumnName) = collection(dataTable.Columns(Column).ColumnName)
                    ElseIf Not dataTable.Columns(Column).AllowDBNull AndAlso
                        datarow.Item(dataTable.Columns(Column).ColumnName).ToString = "" Then
                        ' SetColumnError only records a message on the row. The HasErrors check
                        ' below is what stops the save.
                        datarow.SetColumnError(Column, "La colonne n'autorise pas les valeurs vide")
                    End If
                End If

            End If
        Next


        ' If any required value is missing, nothing is saved and the form is shown again. The
        ' columns in error go to the view so it can mark them.
        If datarow.HasErrors Then
            Dim message As String = "Certains champs obligatoires(en rouge) sont vides :"
            Dim tableau As DataColumn() = datarow.GetColumnsInError()
            For i As Integer = 0 To tableau.Length - 1
            Next
            ViewData.Add("validation_error", message)
            ViewData.Add("error_column", tableau)
            ViewData.Add("PageName", collection("screen_type"))
            ' Passing the FormCollection as the model lets the view refill the fields with what
            ' the user typed.
            Return View(collection)
        End If
        Try
            ' AddSub takes one row per kind in fixed positions (session, zone, venue), with
            ' Nothing in the other two.
            Select Case collection("screen_type")
                Case "Session"
                    listingCtrl.AddSub(datarow, Nothing, Nothing)

                Case "Zone"
                    listingCtrl.AddSub(Nothing, datarow, Nothing)
                Case "Venue"
                    listingCtrl.AddSub(Nothing, Nothing, datarow)
            End Select

            ' Removing the key first prevents Add from throwing on a duplicate key. TempData is
            ' used so the message survives the redirect.
            TempData.Remove("Message")
            TempData.Add("Message", "La création de votre compte a été complétée avec succès")
            Return RedirectToAction("Index")

        Catch ex As Exception
            ' A failed save shows the form again with the exception text instead of redirecting.
            ViewData.Add("Message", "La création n'a pas pu être enregistrée : " & ex.Message)
            ViewData.Add("PageName", collection("screen_type"))
            Return View(collection)
        End Try
    End Function

    ''' <summary>
    ''' The session, zone, venue and category screens below share one pattern. Index lists the rows.
    ''' Details loads one row into both ViewData and session. The Create GET shows a new unsaved row
    ''' with its ACTIVE column defaulted to True. The Create POST passes the form and an empty typed
    ''' table to CreateBase.
    ''' </summary>
    Function IndexSession() As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")


        Dim listingCtrl As New CourseModel
        ViewData.Add("tableSession", listingCtrl.GetSessionInfo)
        Return View()
    End Function

    Function DetailsSession(id As Integer) As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")


        Dim listingCtrl As New CourseModel
        ' As with courses, the row is kept in session under its own key, replacing the previous
        ' one.
        Dim row As coursedata.sessionRow = listingCtrl.GetSessionInfoDetail(id)
        ViewData.Add("rowsession", row)
        Session.Remove("rowsession")
        Session.Add("rowsession", row)
        Return View()
    End Function

    Function CreateSession() As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")

        Dim table As New coursedata.sessionDataTable
        table.SESSION_ACTIVEColumn.DefaultValue = True
        Session.Remove("rowsession")
        ViewData.Add("rowsession", table.NewsessionRow)
        Return View()
    End Function

    <HttpPost()>
    Function CreateSession(ByVal collection As FormCollection) As ActionResult
        
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")


        ' The table is empty. Only its type and TableName matter, and AddRow selects the save
        ' method from the TableName.
        Dim dataTable As New coursedata.sessionDataTable
        Return CreateBase(collection, dataTable)
    End Function

    Function IndexZone() As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")


        Dim listingCtrl As New CourseModel
        ViewData.Add("tableZone", listingCtrl.GetZoneInfo)
        Return View()
    End Function

    Function DetailsZone(id As Integer) As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")


        Dim listingCtrl As New CourseModel
        Dim row As coursedata.zoneRow = listingCtrl.GetZoneInfoDetail(id)
        ViewData.Add("rowzone", row)
        Session.Remove("rowzone")
        Session.Add("rowzone", row)
        Return View()
    End Function

    Function CreateZone() As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")


        Dim table As New coursedata.zoneDataTable
        table.ZONE_ACTIVEColumn.DefaultValue = True
        Session.Remove("rowzone")
        ViewData.Add("rowzone", table.NewzoneRow)

        Return View()
    End Function

    <HttpPost()>
    Function CreateZone(ByVal collection As FormCollection) As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")

        Dim dataTable As New coursedata.zoneDataTable
        Return CreateBase(collection, dataTable)
    End Function

    Function IndexVenue() As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")


        Dim listingCtrl As New CourseModel
        ViewData.Add("tableVenue", listingCtrl.GetVenueInfo)

        Return View()
    End Function

    Function DetailsVenue(id As Integer) As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")
        Dim listingCtrl As New CourseModel
        Dim row As coursedata.venueRow = listingCtrl.GetVenueInfoDetail(id)
        Session.Remove("rowvenue")
        Session.Add("rowvenue", row)
        ViewData.Add("rowvenue", row)
        Return View()
    End Function

    Function CreateVenue() As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")


        Dim table As New coursedata.venueDataTable
        table.VENUE_ACTIVEColumn.DefaultValue = True
        Session.Remove("rowvenue")
        ViewData.Add("rowvenue", table.NewvenueRow)
        Return View()
    End Function

    <HttpPost()>
    Function CreateVenue(ByVal collection As FormCollection) As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")


        Dim dataTable As New coursedata.venueDataTable
        Return CreateBase(collection, dataTable)
    End Function

    Function IndexCategory() As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")


        Dim listingCtrl As New CourseModel
        ViewData.Add("tableCategory", listingCtrl.GetCategoryInfo)
        Return View()
    End Function

    Function DetailsCategory(id As Integer) As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")
        Dim listingCtrl As New CourseModel
        Dim row As coursedata.categoryRow = listingCtrl.GetCategoryInfoDetail(id)

        ViewData.Add("rowcategory", row)
        Session.Remove("rowcategory")
        Session.Add("rowcategory", row)

        ' Category screens also need the site list, which is taken from the accounting model.
        Dim invoicemodel As New AccountingModel
        Dim sitetable As coursedata.siteDataTable = invoicemodel.GetSiteInfo
        ViewData.Add("tablesite", sitetable)


        Return View()
    End Function

    Function CreateCategory() As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")


        Dim table As New coursedata.categoryDataTable
        table.CATEGORY_ACTIVEColumn.DefaultValue = True

        Session.Remove("rowcategory")
        ViewData.Add("rowcategory", table.NewcategoryRow)

        Dim invoicemodel As New AccountingModel
        Dim sitetable As coursedata.siteDataTable = invoicemodel.GetSiteInfo
        ViewData.Add("tablesite", sitetable)
        Return View()
    End Function

    <HttpPost()>
    Function CreateCategory(ByVal collection As FormCollection) As ActionResult
        Dim dataTable As New coursedata.categoryDataTable
        Return CreateBase(collection, dataTable)
    End Function

    ''' <summary>
    ''' Gathers every lookup table that the course views use into one Hashtable, keyed by the names
    ''' the views read. The result is passed to PutHashToViewData by Index, Details, Infos and
    ''' Create.
    ''' </summary>
    Public Overrides Function FillForeignTable() As Hashtable
        Dim listingTable As New Hashtable

        Dim listingCtrl As CourseModel = New CourseModel
        Dim listingCtrlAcc As New AccountingModel
        Dim listingCtrlClient As New ClientModel
        Dim sf As New SearchFilter
        If Not IsNothing(Session("CourseFilter")) Then
            sf = CType(Session("CourseFilter"), SearchFilter)
        End If


        Dim accountingTable As coursedata.ACCOUNTINGDataTable = listingCtrlAcc.GetAccountingInfo()

        Dim siteTable As coursedata.siteDataTable = listingCtrlAcc.GetSiteInfo()

        Dim sessionTable As coursedata.sessionDataTable = listingCtrl.GetSessionInfo()
        Dim zoneTable As coursedata.zoneDataTable = listingCtrl.GetZoneInfo()
        Dim venueTable As coursedata.venueDataTable = listingCtrl.GetVenueInfo()
        ' The teacher list comes from client records filtered by ClientType.Teacher and is exposed
        ' under the key tableemployee.
        Dim TeacherTable As coursedata.clientDataTable = listingCtrlClient.GetClientInfo(ClientType.Teacher, Nothing)
        Dim CatTable As coursedata.categoryDataTable = listingCtrl.GetCategoryInfo()


        listingTable.Add("tableaccounting", accountingTable)
        listingTable.Add("tablesite", siteTable)

        listingTable.Add("tablesession", sessionTable)
        listingTable.Add("tablezone", zoneTable)
        listingTable.Add("tablevenue", venueTable)
        listingTable.Add("tableemployee", TeacherTable)
        listingTable.Add("tablecategory", CatTable)

        Return listingTable


    End Function

    ''' <summary>
    ''' Chooses the CourseModel add method from the row table's lower-cased name and returns that
    ''' method's integer result. A table name not listed leaves the result at 0, the default value
    ''' of an Integer function.
    ''' </summary>
    Public Overrides Function AddRow(dr As System.Data.DataRow) As Integer
        Dim listingCtrl As New CourseModel

        Select Case dr.Table.TableName.ToLower
            Case "course"
                ' Course rows also receive the iteminfo collection stored by the Create post. The
                ' collection is removed from session only if AddCourse returns normally.
                AddRow = listingCtrl.AddCourse(dr, Session("iteminfo"))
                Session.Remove("iteminfo")
            Case "category"
                AddRow = listingCtrl.AddCategory(dr)
            Case "zone"
                AddRow = listingCtrl.AddZone(dr)
            Case "venue"
                AddRow = listingCtrl.AddVenue(dr)
            Case "session"
                AddRow = listingCtrl.AddSession(dr)
        End Select

    End Function

    ''' <summary>
    ''' CATEGORY_ID is not a course table column, so SetCourseFilter skips it; here its posted value
    ''' is sent with id to UpdateL_Course_Category, and that call's result is returned.
    ''' </summary>
    Overrides Function addLinkedTable(id As Integer, ByVal collection As FormCollection) As Integer
        Dim listingCtrl As New CourseModel
        Return listingCtrl.UpdateL_Course_Category(id, collection("CATEGORY_ID"))
    End Function

End Class
End Namespace
