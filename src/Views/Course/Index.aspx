<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<%  Dim table As System.Data.DataTable = CType(ViewData("tablecourse"), System.Data.DataTable)
    Dim filter As CoursE.BaseController.SearchFilter = CType(Session("CourseFilter"), CoursE.BaseController.SearchFilter)
    Dim fields() As String = {"COURSE_CODE", "COURSE_DESCRIPTION", "EMPLOYEE_NAME", "VENUE_NAME", "ZONE_NAME"}
    Dim labels() As String = {"Code", "Description", "Professeur", "Lieu", "Zone"}%>
<h2>Cours</h2>
<p><%= Html.ActionLink("Nouveau cours", "Create", "Course")%></p>
<form method="post" action="<%= Url.Action("SetCourseFilter", "Course") %>">
<% For i As Integer = 0 To fields.Length - 1%>
<%= labels(i)%> <input type="text" name="<%= fields(i) %>" value="<% If Not IsNothing(filter) Then%><%= Html.Encode(filter.ElementValue(fields(i)))%><% End If%>" />
<% Next%>
<input type="submit" value="Filtrer" />
</form>
<table>
<tr><th>Code</th><th>Description</th><th>Session</th><th>Début</th><th>Jour</th><th>Heures</th><th>Professeur</th><th>Lieu</th><th>Zone</th><th>Catégories</th><th>Inscriptions</th><th>Actif</th><th></th></tr>
<% For Each v As System.Data.DataRowView In table.DefaultView
       Dim r As System.Data.DataRow = v.Row
       Dim sessionCode As String = ""
       For Each s As System.Data.DataRow In CType(ViewData("tablesession"), System.Data.DataTable).Rows
           If s("SESSION_ID").ToString() = r("SESSION_ID").ToString() Then sessionCode = s("SESSION_CODE").ToString()
       Next%>
<tr>
<td><%= Html.Encode(r("COURSE_CODE"))%></td>
<td><%= Html.Encode(r("COURSE_DESCRIPTION"))%></td>
<td><%= Html.Encode(sessionCode)%></td>
<td><%= Format(r("COURSE_DATE_START"), "yyyy-MM-dd")%></td>
<td><%= Split("lundi mardi mercredi jeudi vendredi samedi dimanche")(CInt(r("COURSE_D_O_W")))%></td>
<td><%= CType(r("COURSE_START_HOUR"), TimeSpan).ToString("hh\:mm")%> - <%= CType(r("COURSE_END_HOUR"), TimeSpan).ToString("hh\:mm")%></td>
<td><%= Html.Encode(r("EMPLOYEE_NAME"))%></td>
<td><%= Html.Encode(r("VENUE_NAME"))%></td>
<td><%= Html.Encode(r("ZONE_NAME"))%></td>
<td><% For Each cat As System.Data.DataRow In CType(ViewData("tablecategory"), System.Data.DataTable).Rows
           If r("CATEGORY_LIST").ToString().Contains("," & cat("CATEGORY_ID").ToString() & ",") Then%><%= Html.Encode(cat("CATEGORY_CODE"))%> <% End If
       Next%></td>
<td><%= r("INSCRIPTION_COUNT")%> / <%= r("COURSE_MAX_INSCRIPTION")%></td>
<td><%= IIf(CInt(r("COURSE_ACTIVE")) <> 0, "oui", "non")%></td>
<td><%= Html.ActionLink("Détails", "Details", "Course", New With {.id = r("COURSE_ID")}, Nothing)%>
 | <%= Html.ActionLink("Infos", "Infos", "Course", New With {.id = r("COURSE_ID")}, Nothing)%>
 | <%= Html.ActionLink("Séances", "Seance", "Course", New With {.id = r("COURSE_ID")}, Nothing)%></td>
</tr>
<% Next%>
</table>
</asp:Content>
