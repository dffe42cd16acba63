<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>API</h2>
<p><%= Html.ActionLink("Horaire", "Schedule")%> | <%= Html.ActionLink("Nouvelle fiche", "Create")%></p>
</asp:Content>
