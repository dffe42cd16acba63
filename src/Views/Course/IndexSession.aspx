<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Sessions</h2>
<p><%= Html.ActionLink("Nouvelle session", "CreateSession", "Course")%></p>
<table>
<tr><th>Code</th><th>Description</th><th>Début</th><th>Fin</th><th>Active</th><th></th></tr>
<% For Each r As System.Data.DataRow In CType(ViewData("tableSession"), System.Data.DataTable).Rows%>
<tr><td><%= Html.Encode(r("SESSION_CODE"))%></td><td><%= Html.Encode(r("SESSION_DESCRIPTION"))%></td>
<td><%= Format(r("SESSION_START"), "yyyy-MM-dd")%></td><td><%= Format(r("SESSION_END"), "yyyy-MM-dd")%></td>
<td><%= IIf(CBool(r("SESSION_ACTIVE")), "oui", "non")%></td>
<td><%= Html.ActionLink("Détails", "DetailsSession", "Course", New With {.id = r("SESSION_ID")}, Nothing)%></td></tr>
<% Next%>
</table>
</asp:Content>
