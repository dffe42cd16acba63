<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Ventes par article</h2>
<p>Aucune donnée pour ce rapport.</p>
<p><%= Html.ActionLink("Retour aux rapports", "Index", "Report")%></p>
</asp:Content>
