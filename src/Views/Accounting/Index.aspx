<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Comptes</h2>
<p><%= Html.ActionLink("Nouveau compte", "Create", "Accounting")%> | <%= Html.ActionLink("Sites", "IndexSite", "Accounting")%> | <%= Html.ActionLink("Transactions", "IndexTransaction", "Accounting")%></p>
<table>
<tr><th>Code</th><th>Description</th><th>Actif</th><th></th></tr>
<% For Each r As System.Data.DataRow In CType(ViewData("tableAccounting"), System.Data.DataTable).Rows%>
<tr><td><%= Html.Encode(r("ACCOUNTING_CODE"))%></td><td><%= Html.Encode(r("ACCOUNTING_DESCRIPTION"))%></td>
<td><%= IIf(CBool(r("ACCOUNTING_ACTIVE")), "oui", "non")%></td>
<td><%= Html.ActionLink("Détails", "Details", "Accounting", New With {.id = r("ACCOUNTING_ID")}, Nothing)%></td></tr>
<% Next%>
</table>
</asp:Content>
