<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Séances du cours</h2>
<table>
<tr><th>Début</th><th>Fin</th><th>Inscrits</th><th>Note</th><th></th></tr>
<% For Each s As System.Data.DataRow In CType(ViewData("courseschedule"), System.Data.DataTable).Rows%>
<tr><td><%= Format(s("SCHEDULE_START"), "yyyy-MM-dd HH:mm")%></td><td><%= Format(s("SCHEDULE_END"), "yyyy-MM-dd HH:mm")%></td><td><%= s("INSCRIPTION_COUNT")%></td><td><%= Html.Encode(s("SCHEDULE_NOTE"))%></td>
<td><a href="<%= Url.Action("Attendance", "Course", New With {.Schedule_id = s("SCHEDULE_ID")}) %>">Présences</a></td></tr>
<% Next%>
</table>
<p><%= Html.ActionLink("Retour aux cours", "Index", "Course")%></p>
</asp:Content>
