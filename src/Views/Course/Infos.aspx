<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<%  ' The text of the row of a foreign table whose key is the given value.
    Dim Lookup As Func(Of Object, String, String, Object, String) = Function(table As Object, keyColumn As String, textColumn As String, value As Object) As String
                                                                         For Each r As System.Data.DataRow In CType(table, System.Data.DataTable).Rows
                                                                             If r(keyColumn).ToString() = value.ToString() Then Return r(textColumn).ToString()
                                                                         Next
                                                                         Return ""
                                                                     End Function%>
<%  Dim c As CoursE.coursedata.courseRow = CType(ViewData("rowcourse"), CoursE.coursedata.courseRow)%>
<h2><%= Html.Encode(c.COURSE_CODE)%></h2>
<p><%= Html.Encode(c.COURSE_DESCRIPTION)%></p>
<table>
<tr><td>Session</td><td><%= Html.Encode(Lookup(ViewData("tablesession"), "SESSION_ID", "SESSION_CODE", c("SESSION_ID")))%></td></tr>
<tr><td>Lieu</td><td><%= Html.Encode(Lookup(ViewData("tablevenue"), "VENUE_ID", "VENUE_CODE", c("VENUE_ID")))%> <%= Html.Encode(Lookup(ViewData("tablevenue"), "VENUE_ID", "VENUE_ADDRESS", c("VENUE_ID")))%></td></tr>
<tr><td>Professeur</td><td><%= Html.Encode(c("EMPLOYEE_NAME"))%></td></tr>
<tr><td>Horaire</td><td><%= Split("lundi mardi mercredi jeudi vendredi samedi dimanche")(c.COURSE_D_O_W)%> <%= c.COURSE_START_HOUR.ToString("hh\:mm")%> - <%= c.COURSE_END_HOUR.ToString("hh\:mm")%></td></tr>
<tr><td>Début</td><td><%= c.COURSE_DATE_START.ToString("yyyy-MM-dd")%>, <%= c.COURSE_SESSION_COUNT%> semaine(s)</td></tr>
<tr><td>Catégories</td><td>
<% For Each l As System.Data.DataRow In CType(ViewData("rowcategoryselected"), System.Data.DataTable).Rows%>
<%= Html.Encode(Lookup(ViewData("tablecategory"), "CATEGORY_ID", "CATEGORY_CODE", l("CATEGORY_ID")))%>
<% Next%>
</td></tr>
</table>

<% If Not IsNothing(ViewData("tableseance")) Then%>
<h3>Séances</h3>
<%  Dim si As CoursE.coursedata.itemRow = CType(ViewData("seance_item"), CoursE.coursedata.itemRow)
    If Not IsNothing(si) Then%>
<p>Prix : <%= Format(si.ITEM_PRICE, "0.00")%> $</p>
<% End If%>
<table>
<tr><th>Début</th><th>Fin</th><th></th></tr>
<% For Each s As System.Data.DataRow In CType(ViewData("tableseance"), System.Data.DataTable).Rows%>
<tr><td><%= Format(s("SCHEDULE_START"), "yyyy-MM-dd HH:mm")%></td><td><%= Format(s("SCHEDULE_END"), "yyyy-MM-dd HH:mm")%></td>
<td><% If Not IsNothing(si) Then%><%= Html.ActionLink("Choisir cette séance", "ItemSelectSeance", "Item", New With {.id = s("SCHEDULE_ID")}, Nothing)%><% End If%></td></tr>
<% Next%>
</table>
<% End If%>

<h3>Articles</h3>
<table>
<tr><th>Code</th><th>Description</th><th>Prix</th><th></th></tr>
<% For Each it As System.Data.DataRow In CType(ViewData("tableItem"), System.Data.DataTable).Rows%>
<tr><td><%= Html.Encode(it("ITEM_CODE"))%></td><td><%= Html.Encode(it("ITEM_DESCRIPTION"))%></td><td><%= Format(it("ITEM_PRICE"), "0.00")%> $</td>
<td><%= Html.ActionLink("Choisir", "ItemSelect", "Item", New With {.id = it("ITEM_ID"), .course_id = c.COURSE_ID}, Nothing)%></td></tr>
<% Next%>
</table>
</asp:Content>
