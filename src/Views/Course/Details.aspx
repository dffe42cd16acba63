<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<%  ' The text of the row of a foreign table whose key is the given value.
    Dim Lookup As Func(Of Object, String, String, Object, String) = Function(table As Object, keyColumn As String, textColumn As String, value As Object) As String
                                                                         For Each r As System.Data.DataRow In CType(table, System.Data.DataTable).Rows
                                                                             If r(keyColumn).ToString() = value.ToString() Then Return r(textColumn).ToString()
                                                                         Next
                                                                         Return ""
                                                                     End Function%>
<%  Dim c As CoursE.coursedata.courseRow = CType(ViewData("rowcourse"), CoursE.coursedata.courseRow)
    If IsNothing(c) Then%>
<p>Cours introuvable.</p>
<% Else%>
<h2>Cours <%= Html.Encode(c.COURSE_CODE)%></h2>
<table>
<tr><td>Code</td><td><%= Html.Encode(c.COURSE_CODE)%></td></tr>
<tr><td>Description</td><td><%= Html.Encode(c.COURSE_DESCRIPTION)%></td></tr>
<tr><td>Session</td><td><%= Html.Encode(Lookup(ViewData("tablesession"), "SESSION_ID", "SESSION_CODE", c("SESSION_ID")))%></td></tr>
<tr><td>Site</td><td><%= Html.Encode(Lookup(ViewData("tablesite"), "SITE_ID", "SITE_CODE", c("SITE_ID")))%></td></tr>
<tr><td>Zone</td><td><%= Html.Encode(Lookup(ViewData("tablezone"), "ZONE_ID", "ZONE_CODE", c("ZONE_ID")))%></td></tr>
<tr><td>Lieu</td><td><%= Html.Encode(Lookup(ViewData("tablevenue"), "VENUE_ID", "VENUE_CODE", c("VENUE_ID")))%></td></tr>
<tr><td>Professeur</td><td><%= Html.Encode(c("EMPLOYEE_NAME"))%></td></tr>
<tr><td>Date de début</td><td><%= c.COURSE_DATE_START.ToString("yyyy-MM-dd")%></td></tr>
<tr><td>Jour</td><td><%= Split("lundi mardi mercredi jeudi vendredi samedi dimanche")(c.COURSE_D_O_W)%></td></tr>
<tr><td>Heures</td><td><%= c.COURSE_START_HOUR.ToString("hh\:mm")%> - <%= c.COURSE_END_HOUR.ToString("hh\:mm")%></td></tr>
<tr><td>Nombre de semaines</td><td><%= c.COURSE_SESSION_COUNT%></td></tr>
<tr><td>Inscriptions maximum</td><td><%= c.COURSE_MAX_INSCRIPTION%></td></tr>
<tr><td>Points</td><td><%= c.COURSE_POINT%></td></tr>
<tr><td>Actif</td><td><%= IIf(c.COURSE_ACTIVE <> 0, "oui", "non")%></td></tr>
<tr><td>Multipasse</td><td><%= IIf(c.COURSE_IS_MULTIPASS, "oui", "non")%></td></tr>
<tr><td>Pénalité de retard</td><td><%= IIf(c.COURSE_IS_LATE_PENALTY, "oui", "non")%></td></tr>
<tr><td>Vendu comme article</td><td><%= IIf(c.COURSE_IS_ITEM, "oui", "non")%></td></tr>
<tr><td>Note</td><td><%= Html.Encode(c("COURSE_NOTE"))%></td></tr>
</table>

<h3>Catégories</h3>
<ul>
<% For Each l As System.Data.DataRow In CType(ViewData("rowcategoryselected"), System.Data.DataTable).Rows%>
<li><%= Html.Encode(Lookup(ViewData("tablecategory"), "CATEGORY_ID", "CATEGORY_CODE", l("CATEGORY_ID")))%></li>
<% Next%>
</ul>

<h3>Article de vente</h3>
<%  Dim it As CoursE.coursedata.itemRow = CType(ViewData("rowitemcourse"), CoursE.coursedata.itemRow)
    If IsNothing(it) Then%>
<p>Aucun article.</p>
<% Else%>
<table>
<tr><th>Code</th><th>Description</th><th>Prix</th><th>Vente</th><th>Actif</th></tr>
<tr><td><%= Html.Encode(it.ITEM_CODE)%></td><td><%= Html.Encode(it("ITEM_DESCRIPTION"))%></td><td><%= Format(it.ITEM_PRICE, "0.00")%> $</td>
<td><%= String.Format("{0:yyyy-MM-dd} - {1:yyyy-MM-dd}", it("ITEM_SALE_START"), it("ITEM_SALE_END"))%></td><td><%= IIf(it.ITEM_ACTIVE, "oui", "non")%></td></tr>
</table>
<% End If%>

<h3>Séances</h3>
<table>
<tr><th>Début</th><th>Fin</th><th>Inscrits</th><th></th></tr>
<% For Each s As System.Data.DataRow In CType(ViewData("courseschedule"), System.Data.DataTable).Rows%>
<tr><td><%= Format(s("SCHEDULE_START"), "yyyy-MM-dd HH:mm")%></td><td><%= Format(s("SCHEDULE_END"), "yyyy-MM-dd HH:mm")%></td><td><%= s("INSCRIPTION_COUNT")%></td>
<td><a href="<%= Url.Action("Attendance", "Course", New With {.Schedule_id = s("SCHEDULE_ID")}) %>">Présences</a></td></tr>
<% Next%>
</table>

<h3>Inscriptions</h3>
<table>
<tr><th>Nom</th><th>Courriel</th><th>Téléphone</th><th></th></tr>
<% For Each cl As System.Data.DataRow In CType(ViewData("courseinscription"), System.Data.DataTable).Rows%>
<tr><td><%= Html.Encode(cl("CLIENT_FIRST_NAME").ToString() & " " & cl("CLIENT_LAST_NAME").ToString())%></td><td><%= Html.Encode(cl("CLIENT_EMAIL"))%></td><td><%= Html.Encode(cl("CLIENT_TELEPHONE_1"))%></td>
<td><%= Html.ActionLink("Fiche", "Details", "Client", New With {.id = cl("CLIENT_ID")}, Nothing)%></td></tr>
<% Next%>
</table>
<p><%= Html.ActionLink("Infos publiques", "Infos", "Course", New With {.id = c.COURSE_ID}, Nothing)%> | <%= Html.ActionLink("Séances", "Seance", "Course", New With {.id = c.COURSE_ID}, Nothing)%> | <%= Html.ActionLink("Retour à la liste", "Index", "Course")%></p>
<% End If%>
</asp:Content>
