<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Système</h2>
<p><%= Html.ActionLink("Paramètres", "IndexParameter")%> | <%= Html.ActionLink("Nouvelle fiche", "Create")%></p>
</asp:Content>
