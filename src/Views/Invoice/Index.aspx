<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Factures</h2>
<p>Les factures d'un client sont listées dans sa fiche (<%= Html.ActionLink("Clients", "Index", "Client")%>).</p>
</asp:Content>
