<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Passer à la caisse</h2>
<% Dim cart As CoursE.BaseController.ShoppingCart = CType(Session("ShoppingCart"), CoursE.BaseController.ShoppingCart)
   If IsNothing(cart) OrElse IsNothing(cart.CLIENT_INFO) Then%>
<p>Aucun panier à facturer.</p>
<% Else%>
<p>Client : <%= Html.Encode(cart.CLIENT_INFO.CLIENT_FIRST_NAME & " " & cart.CLIENT_INFO.CLIENT_LAST_NAME)%> (n° <%= cart.CLIENT_INFO.CLIENT_ID%>)</p>
<table>
<tr><th>Article</th><th>Description</th><th>Prix</th><th>Points</th></tr>
<% For i As Integer = 1 To cart.ITEM_LIST.Count
       Dim it As CoursE.BaseController.ShoppingItem = CType(cart.ITEM_LIST(i), CoursE.BaseController.ShoppingItem)%>
<tr><td><%= Html.Encode(it.ITEM_INFO.ITEM_CODE)%></td><td><%= Html.Encode(it.ITEM_INFO.ITEM_DESCRIPTION)%></td>
<td><%= Format(it.ITEM_INFO.ITEM_PRICE, "0.00")%> $</td><td><%= it.ITEM_INFO.ITEM_POINT%></td></tr>
<% Next%>
</table>
<p><%= cart.ShowInscriptionText()%></p>
<form method="post" action="<%= Url.Action("Create", "Invoice") %>">
<input type="submit" value="Confirmer la commande" />
</form>
<% End If%>
<p><%= Html.ActionLink("Retour à l'horaire", "Index", "Schedule")%></p>
</asp:Content>
