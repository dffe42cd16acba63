<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Articles</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Articles</h2>
<p><%= Html.ActionLink("Créer un article", "Create", "Item")%> | <%= Html.ActionLink("Vente d'articles", "ItemSale", "Item")%></p>
<% Dim t As System.Data.DataTable = CType(ViewData("tableItem"), System.Data.DataTable)%>
<table>
<tr><th>Code</th><th>Description</th><th>Prix</th><th>Nombre de cours</th><th>Points</th><th>Actif</th><th></th></tr>
<% For Each r As System.Data.DataRow In t.Rows%>
<tr>
<td><%= Html.Encode(r("ITEM_CODE"))%></td>
<td><%= Html.Encode(r("ITEM_DESCRIPTION"))%></td>
<td><%= Html.Encode(r("ITEM_PRICE"))%></td>
<td><%= Html.Encode(r("ITEM_COURSE_COUNT"))%></td>
<td><%= Html.Encode(r("ITEM_POINT"))%></td>
<td><%= IIf(CBool(r("ITEM_ACTIVE")), "Oui", "Non")%></td>
<td><%= Html.ActionLink("Détails", "Details", "Item", New With {.id = r("ITEM_ID")}, Nothing)%></td>
</tr>
<% Next%>
</table>
</asp:Content>
