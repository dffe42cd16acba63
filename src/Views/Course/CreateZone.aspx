<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim vc As New CoursE.ViewControlHelper.ViewControlRequest(Request, ViewData)%>
<h2>Nouvelle zone</h2>
<form method="post" action="<%= Url.Action("CreateZone", "Course") %>">
<table>
<tr><td>Code</td><td><input type="text" name="ZONE_CODE" value="<%= vc.ParseDrToControl("zone", "ZONE_CODE") %>" /></td></tr>
<tr><td>Description</td><td><textarea name="ZONE_DESCRIPTION" rows="3" cols="40"><%= vc.ParseDrToControl("zone", "ZONE_DESCRIPTION") %></textarea></td></tr>
<tr><td>Active</td><td><input type="checkbox" name="ZONE_ACTIVE"<%= vc.ParseDrToControl("zone", "ZONE_ACTIVE", 2) %> /><input type="hidden" name="ZONE_ACTIVE" value="off" /></td></tr>
</table>
<input type="submit" value="Créer" />
</form>
<p><%= Html.ActionLink("Retour à la liste", "IndexZone", "Course")%></p>
</asp:Content>
