<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%  Dim screen As CoursE.MvcApplication.ScheduleScreenModeType = CType(ViewData("screentype"), CoursE.MvcApplication.ScheduleScreenModeType)
    Dim isAdmin As Boolean = (screen = CoursE.MvcApplication.ScheduleScreenModeType.AdminCourse OrElse screen = CoursE.MvcApplication.ScheduleScreenModeType.AdminCourseSelect _
        OrElse screen = CoursE.MvcApplication.ScheduleScreenModeType.AdminInscription OrElse screen = CoursE.MvcApplication.ScheduleScreenModeType.AdminSeance)
    Dim title As String = "Inscription"
    Select Case screen
        Case CoursE.MvcApplication.ScheduleScreenModeType.AdminCourse : title = "Administration des cours"
        Case CoursE.MvcApplication.ScheduleScreenModeType.AdminCourseSelect : title = "Choix des cours (administration)"
        Case CoursE.MvcApplication.ScheduleScreenModeType.AdminInscription : title = "Inscription par l'administration"
        Case CoursE.MvcApplication.ScheduleScreenModeType.AdminSeance : title = "Séances (administration)"
        Case CoursE.MvcApplication.ScheduleScreenModeType.TeacherPresence : title = "Présences"
        Case CoursE.MvcApplication.ScheduleScreenModeType.ClientSeance : title = "Séances"
        Case CoursE.MvcApplication.ScheduleScreenModeType.ClientSelf : title = "Inscription libre-service"
        Case CoursE.MvcApplication.ScheduleScreenModeType.WebSite : title = "Horaire"
    End Select
    Dim days() As String = {"Lundi", "Mardi", "Mercredi", "Jeudi", "Vendredi", "Samedi", "Dimanche"}
    Dim courses As System.Data.DataView = CType(ViewData("tablecourse"), System.Data.DataView)
    Dim cart As CoursE.BaseController.ShoppingCart = CType(Session("ShoppingCart"), CoursE.BaseController.ShoppingCart)
    Dim client As CoursE.coursedata.clientRow = Nothing
    If Not IsNothing(cart) AndAlso Not IsNothing(cart.CLIENT_INFO) Then
        client = cart.CLIENT_INFO
    ElseIf Not IsNothing(Session("user_info")) Then
        client = CType(Session("user_info"), CoursE.coursedata.clientRow)
    End If%>
<h2><%= Html.Encode(title)%></h2>
<% If isAdmin Then%>
<h3>Client</h3>
<form method="post" action="<%= Url.Action("SetClientFilter", "Schedule") %>">
Nom : <input type="text" name="CLIENT_LAST_NAME" /> Prénom : <input type="text" name="CLIENT_FIRST_NAME" />
<input type="submit" value="Filtrer les clients" />
</form>
<form method="post" action="<%= Url.Action("SelectClient", "Schedule") %>">
<select name="Client">
<% For Each c As System.Data.DataRowView In CType(ViewData("tableclient"), System.Data.DataView)%>
<option value="<%= c("CLIENT_ID") %>"><%= Html.Encode(c("CLIENT_LAST_NAME").ToString() & ", " & c("CLIENT_FIRST_NAME").ToString() & " (" & c("CLIENT_ID").ToString() & ")")%></option>
<% Next%>
</select>
<input type="submit" value="Choisir ce client" />
</form>
<% End If%>
<% If Not IsNothing(client) Then%>
<p>Client : <%= Html.Encode(client.CLIENT_FIRST_NAME & " " & client.CLIENT_LAST_NAME)%> (n° <%= client.CLIENT_ID%>)</p>
<% End If%>

<h3>Cours</h3>
<form method="post" action="<%= Url.Action("SetCourseFilter", "Schedule") %>">
<% If isAdmin Then%><input type="hidden" name="redirectto" value="Schedule-Admin" /><% End If%>
Code : <input type="text" name="COURSE_CODE" /> Description : <input type="text" name="COURSE_DESCRIPTION" />
<input type="submit" value="Filtrer les cours" />
</form>
<table>
<tr><th>Code</th><th>Description</th><th>Jour</th><th>Heures</th><th>Début</th><th>Séances</th><th>Lieu</th><th>Zone</th><th>Professeur</th><th>Inscrits</th><th></th></tr>
<% For Each c As System.Data.DataRowView In courses%>
<tr>
<td><%= Html.Encode(c("COURSE_CODE"))%></td>
<td><%= Html.Encode(c("COURSE_DESCRIPTION"))%></td>
<td><%= days(CInt(c("COURSE_D_O_W")) Mod 7)%></td>
<td><%= Html.Encode(c("COURSE_START_HOUR").ToString() & " - " & c("COURSE_END_HOUR").ToString())%></td>
<td><%= Html.Encode(CDate(c("COURSE_DATE_START")).ToString("yyyy-MM-dd"))%></td>
<td><%= Html.Encode(c("COURSE_SESSION_COUNT"))%></td>
<td><%= Html.Encode(c("VENUE_NAME"))%></td>
<td><%= Html.Encode(c("ZONE_NAME"))%></td>
<td><%= Html.Encode(c("EMPLOYEE_NAME"))%></td>
<td><%= Html.Encode(c("INSCRIPTION_COUNT"))%> / <%= Html.Encode(c("COURSE_MAX_INSCRIPTION"))%></td>
<td><%= Html.ActionLink("Infos", "Infos", "Course", New With {.id = c("COURSE_ID")}, Nothing)%></td>
</tr>
<% Next%>
</table>

<% If Not IsNothing(ViewData("CourseList")) Then%>
<h3>Séances à la carte</h3>
<table>
<tr><th>Début</th><th>Fin</th><th>Cours</th><th></th></tr>
<% For Each s As System.Data.DataRow In CType(ViewData("CourseList"), System.Data.DataTable).Rows%>
<tr>
<td><%= Html.Encode(s("SCHEDULE_START"))%></td>
<td><%= Html.Encode(s("SCHEDULE_END"))%></td>
<td><%= Html.Encode(s("COURSE_NAME"))%></td>
<td><%= Html.ActionLink("Acheter cette séance", "ItemSelectSeance", "Item", New With {.id = s("SCHEDULE_ID")}, Nothing)%></td>
</tr>
<% Next%>
</table>
<% End If%>

<% If Not IsNothing(ViewData("tableinscription")) Then%>
<h3>Inscriptions du client</h3>
<table>
<tr><th>Cours</th><th>Statut</th></tr>
<% For Each i As System.Data.DataRow In CType(ViewData("tableinscription"), System.Data.DataTable).Rows%>
<%  Dim code As String = i("COURSE_ID").ToString()
    For Each c As System.Data.DataRow In courses.Table.Select("COURSE_ID = " & CLng(i("COURSE_ID")))
        code = c("COURSE_CODE").ToString()
    Next%>
<tr><td><%= Html.Encode(code)%></td><td><%= Html.Encode(i("INSCRIPTION_STATUS"))%></td></tr>
<% Next%>
</table>
<h3>Séances du client</h3>
<table>
<tr><th>Début</th><th>Fin</th><th>Cours</th><th></th></tr>
<% For Each s As System.Data.DataRow In CType(ViewData("tableinscriptionseance"), System.Data.DataTable).Rows%>
<tr>
<td><%= Html.Encode(s("SCHEDULE_START"))%></td>
<td><%= Html.Encode(s("SCHEDULE_END"))%></td>
<td><%= Html.Encode(s("COURSE_CODE"))%></td>
<td><%= Html.ActionLink("Annuler", "CancelSchedule", "Schedule", New With {.Schedule_id = s("SCHEDULE_ID"), .status_id = CInt(CoursE.MvcApplication.ScheduleClientStatus.CancelledManual)}, Nothing)%></td>
</tr>
<% Next%>
</table>
<% End If%>

<h3>Articles à acheter</h3>
<table>
<tr><th>Code</th><th>Description</th><th>Prix</th><th>Nombre de cours</th><th></th></tr>
<% For Each it As System.Data.DataRow In New CoursE.ItemModel().GetItemInfo(-1).Select("ITEM_ACTIVE = True AND COURSE_ID IS NULL")%>
<tr>
<td><%= Html.Encode(it("ITEM_CODE"))%></td>
<td><%= Html.Encode(it("ITEM_DESCRIPTION"))%></td>
<td><%= Html.Encode(it("ITEM_PRICE"))%></td>
<td><%= Html.Encode(it("ITEM_COURSE_COUNT"))%></td>
<td><%= Html.ActionLink("Ajouter", "ItemSelect", "Item", New With {.id = it("ITEM_ID")}, Nothing)%></td>
</tr>
<% Next%>
</table>

<% If Not IsNothing(Session("itemselected")) Then%>
<%  Dim selItem As CoursE.coursedata.itemRow = CType(Session("itemselected"), CoursE.coursedata.itemRow)
    Dim zoneIds As New System.Collections.Generic.List(Of String)
    If Not IsNothing(Session("itemzoneselected")) Then
        For Each z As System.Data.DataRow In CType(Session("itemzoneselected"), System.Data.DataTable).Rows
            zoneIds.Add(z("zone_id").ToString())
        Next
    End If
    Dim checkedId As String = ""
    If Not IsNothing(Session("course_id_checked")) Then checkedId = Session("course_id_checked").ToString()%>
<h3>Choix des cours pour l'article <%= Html.Encode(selItem.ITEM_CODE)%></h3>
<p>Choisissez <%= Html.Encode(selItem("ITEM_COURSE_COUNT"))%> cours.</p>
<form method="post" action="<%= Url.Action("SetCart", "Schedule") %>">
<% For Each c As System.Data.DataRowView In courses%>
<%  If zoneIds.Contains(c("ZONE_ID").ToString()) Then%>
<label><input type="checkbox" name="Course_id_select" value="<%= c("COURSE_ID") %>"<%= IIf(c("COURSE_ID").ToString() = checkedId, " checked=""checked""", "") %> />
<%= Html.Encode(c("COURSE_CODE").ToString() & " - " & days(CInt(c("COURSE_D_O_W")) Mod 7) & " " & c("COURSE_START_HOUR").ToString())%></label><br />
<%  End If%>
<% Next%>
<input type="submit" value="Ajouter au panier" />
</form>
<p><%= Html.ActionLink("Annuler le choix", "CancelItem", "Item")%></p>
<% End If%>

<h3>Panier</h3>
<% If IsNothing(cart) OrElse cart.ITEM_LIST.Count = 0 Then%>
<p>Le panier est vide.</p>
<% Else%>
<table>
<tr><th>Article</th><th>Description</th><th>Prix</th><th>Cours</th><th></th></tr>
<% For n As Integer = 1 To cart.ITEM_LIST.Count%>
<%  Dim si As CoursE.BaseController.ShoppingItem = CType(cart.ITEM_LIST(n), CoursE.BaseController.ShoppingItem)%>
<tr>
<td><%= Html.Encode(si.ITEM_INFO.ITEM_CODE)%></td>
<td><%= Html.Encode(si.ITEM_INFO.ITEM_DESCRIPTION)%></td>
<td><%= Html.Encode(si.ITEM_INFO.ITEM_PRICE)%></td>
<td>
<% For k As Integer = 1 To si.COURSE_LIST.Count%>
<%= Html.Encode(CType(si.COURSE_LIST(k), CoursE.coursedata.courseRow).COURSE_CODE)%><br />
<% Next%>
<% For k As Integer = 1 To si.SEANCE_LIST.Count%>
Séance du <%= Html.Encode(CType(si.SEANCE_LIST(k), CoursE.coursedata.scheduleRow).SCHEDULE_START)%><br />
<% Next%>
</td>
<td><%= Html.ActionLink("Retirer", "DeleteItem", "Schedule", New With {.id = n}, Nothing)%></td>
</tr>
<% Next%>
</table>
<div class="inscription"><%= cart.ShowInscriptionText()%></div>
<p><%= Html.ActionLink("Passer à la caisse", "Create", "Invoice")%></p>
<% End If%>
