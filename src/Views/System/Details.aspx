<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Fiche n° <%= Html.Encode(ViewContext.RouteData.Values("id"))%></h2>
<p><%= Html.ActionLink("Modifier", "Edit", New With {.id = ViewContext.RouteData.Values("id")})%> |
<%= Html.ActionLink("Supprimer", "Delete", New With {.id = ViewContext.RouteData.Values("id")})%> |
<%= Html.ActionLink("Retour à la liste", "Index")%></p>
</asp:Content>
