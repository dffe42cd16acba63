<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Zones</h2>
<p><%= Html.ActionLink("Nouvelle zone", "CreateZone", "Course")%></p>
<table>
<tr><th>Code</th><th>Description</th><th>Active</th><th></th></tr>
<% For Each r As System.Data.DataRow In CType(ViewData("tableZone"), System.Data.DataTable).Rows%>
<tr><td><%= Html.Encode(r("ZONE_CODE"))%></td><td><%= Html.Encode(r("ZONE_DESCRIPTION"))%></td>
<td><%= IIf(CBool(r("ZONE_ACTIVE")), "oui", "non")%></td>
<td><%= Html.ActionLink("Détails", "DetailsZone", "Course", New With {.id = r("ZONE_ID")}, Nothing)%></td></tr>
<% Next%>
</table>
</asp:Content>
