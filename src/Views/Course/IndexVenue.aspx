<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Lieux</h2>
<p><%= Html.ActionLink("Nouveau lieu", "CreateVenue", "Course")%></p>
<table>
<tr><th>Code</th><th>Description</th><th>Adresse</th><th>Site web</th><th>Actif</th><th></th></tr>
<% For Each r As System.Data.DataRow In CType(ViewData("tableVenue"), System.Data.DataTable).Rows%>
<tr><td><%= Html.Encode(r("VENUE_CODE"))%></td><td><%= Html.Encode(r("VENUE_DESCRIPTION"))%></td>
<td><%= Html.Encode(r("VENUE_ADDRESS"))%></td><td><%= Html.Encode(r("VENUE_URL"))%></td>
<td><%= IIf(CBool(r("VENUE_ACTIVE")), "oui", "non")%></td>
<td><%= Html.ActionLink("Détails", "DetailsVenue", "Course", New With {.id = r("VENUE_ID")}, Nothing)%></td></tr>
<% Next%>
</table>
</asp:Content>
