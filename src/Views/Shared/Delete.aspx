<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Supprimer la fiche n° <%= Html.Encode(ViewContext.RouteData.Values("id"))%> ?</h2>
<form method="post" action="<%= Url.Action("Delete", New With {.id = ViewContext.RouteData.Values("id")})%>">
<input type="submit" value="Supprimer" />
</form>
<p><%= Html.ActionLink("Retour à la liste", "Index")%></p>
</asp:Content>
