<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Nouvelle fiche</h2>
<form method="post" action="<%= Url.Action("Create")%>">
<input type="submit" value="Créer" />
</form>
<p><%= Html.ActionLink("Retour à la liste", "Index")%></p>
</asp:Content>
