<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Sites</h2>
<p><%= Html.ActionLink("Nouveau site", "CreateSite", "Accounting")%> | <%= Html.ActionLink("Comptes", "Index", "Accounting")%></p>
<table>
<tr><th>Code</th><th>Description</th><th>Actif</th><th></th></tr>
<% For Each r As System.Data.DataRow In CType(ViewData("tableSite"), System.Data.DataTable).Rows%>
<tr><td><%= Html.Encode(r("SITE_CODE"))%></td><td><%= Html.Encode(r("SITE_DESCRIPTION"))%></td>
<td><%= IIf(CBool(r("SITE_ACTIVE")), "oui", "non")%></td>
<td><%= Html.ActionLink("Détails", "DetailsSite", "Accounting", New With {.id = r("SITE_ID")}, Nothing)%></td></tr>
<% Next%>
</table>
</asp:Content>
