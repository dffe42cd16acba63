<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Vente d'articles</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Vente d'articles</h2>
<h3>Articles</h3>
<table>
<tr><th>Code</th><th>Description</th><th>Prix</th><th>Nombre de cours</th><th></th></tr>
<% For Each r As System.Data.DataRow In CType(ViewData("tableItem"), System.Data.DataTable).Select("COURSE_ID IS NULL")%>
<tr>
<td><%= Html.Encode(r("ITEM_CODE"))%></td>
<td><%= Html.Encode(r("ITEM_DESCRIPTION"))%></td>
<td><%= Html.Encode(r("ITEM_PRICE"))%></td>
<td><%= Html.Encode(r("ITEM_COURSE_COUNT"))%></td>
<td><%= Html.ActionLink("Ajouter au panier", "ItemSelect", "Item", New With {.id = r("ITEM_ID")}, Nothing)%></td>
</tr>
<% Next%>
</table>
<h3>Articles de séance</h3>
<table>
<tr><th>Code</th><th>Description</th><th>Prix</th><th>Cours</th></tr>
<% For Each r As System.Data.DataRow In CType(ViewData("tableItemseance"), System.Data.DataTable).Select("COURSE_ID IS NOT NULL")%>
<tr>
<td><%= Html.Encode(r("ITEM_CODE"))%></td>
<td><%= Html.Encode(r("ITEM_DESCRIPTION"))%></td>
<td><%= Html.Encode(r("ITEM_PRICE"))%></td>
<td><%= Html.ActionLink("Séances du cours", "Infos", "Course", New With {.id = r("COURSE_ID")}, Nothing)%></td>
</tr>
<% Next%>
</table>
<form method="post" action="<%= Url.Action("ItemSale", "Item") %>">
<input type="submit" value="Actualiser" />
</form>
<p><%= Html.ActionLink("Panier", "Index", "Schedule")%></p>
</asp:Content>
