<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Paramètres du système</h2>
<p><%= Html.ActionLink("Retour au système", "Index")%></p>
</asp:Content>
