<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Catégories</h2>
<p><%= Html.ActionLink("Nouvelle catégorie", "CreateCategory", "Course")%></p>
<table>
<tr><th>Code</th><th>Description</th><th>Active</th><th></th></tr>
<% For Each r As System.Data.DataRow In CType(ViewData("tableCategory"), System.Data.DataTable).Rows%>
<tr><td><%= Html.Encode(r("CATEGORY_CODE"))%></td><td><%= Html.Encode(r("CATEGORY_DESCRIPTION"))%></td>
<td><%= IIf(CBool(r("CATEGORY_ACTIVE")), "oui", "non")%></td>
<td><%= Html.ActionLink("Détails", "DetailsCategory", "Course", New With {.id = r("CATEGORY_ID")}, Nothing)%></td></tr>
<% Next%>
</table>
</asp:Content>
