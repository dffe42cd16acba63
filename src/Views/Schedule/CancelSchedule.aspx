<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Annulation</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Annulation de séance</h2>
<p>Séance n° <%= Html.Encode(ViewData("Schedule_id"))%></p>
<p><%= Html.ActionLink("Retour à l'horaire", "Index", "Schedule")%></p>
</asp:Content>
