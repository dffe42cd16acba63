<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Présences de la séance <%= ViewData("SCHEDULE_ID")%></h2>
<table>
<tr><th>Nom</th><th>Courriel</th><th>Téléphone</th><th></th></tr>
<% For Each cl As System.Data.DataRow In CType(ViewData("scheduleclient"), System.Data.DataTable).Rows%>
<tr><td><%= Html.Encode(cl("CLIENT_FIRST_NAME").ToString() & " " & cl("CLIENT_LAST_NAME").ToString())%></td><td><%= Html.Encode(cl("CLIENT_EMAIL"))%></td><td><%= Html.Encode(cl("CLIENT_TELEPHONE_1"))%></td>
<td><%= Html.ActionLink("Fiche", "Details", "Client", New With {.id = cl("CLIENT_ID")}, Nothing)%></td></tr>
<% Next%>
</table>
<p><%= Html.ActionLink("Retour aux cours", "Index", "Course")%></p>
</asp:Content>
