<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim vc As New CoursE.ViewControlHelper.ViewControlRequest(Request, ViewData)%>
<h2>Nouveau lieu</h2>
<form method="post" action="<%= Url.Action("CreateVenue", "Course") %>">
<table>
<tr><td>Code</td><td><input type="text" name="VENUE_CODE" value="<%= vc.ParseDrToControl("venue", "VENUE_CODE") %>" /></td></tr>
<tr><td>Description</td><td><textarea name="VENUE_DESCRIPTION" rows="3" cols="40"><%= vc.ParseDrToControl("venue", "VENUE_DESCRIPTION") %></textarea></td></tr>
<tr><td>Adresse</td><td><input type="text" name="VENUE_ADDRESS" value="<%= vc.ParseDrToControl("venue", "VENUE_ADDRESS") %>" /></td></tr>
<tr><td>Site web</td><td><input type="text" name="VENUE_URL" value="<%= vc.ParseDrToControl("venue", "VENUE_URL") %>" /></td></tr>
<tr><td>Actif</td><td><input type="checkbox" name="VENUE_ACTIVE"<%= vc.ParseDrToControl("venue", "VENUE_ACTIVE", 2) %> /><input type="hidden" name="VENUE_ACTIVE" value="off" /></td></tr>
</table>
<input type="submit" value="Créer" />
</form>
<p><%= Html.ActionLink("Retour à la liste", "IndexVenue", "Course")%></p>
</asp:Content>
