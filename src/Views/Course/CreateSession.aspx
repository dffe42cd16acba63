<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim vc As New CoursE.ViewControlHelper.ViewControlRequest(Request, ViewData)%>
<h2>Nouvelle session</h2>
<form method="post" action="<%= Url.Action("CreateSession", "Course") %>">
<table>
<tr><td>Code</td><td><input type="text" name="SESSION_CODE" value="<%= vc.ParseDrToControl("session", "SESSION_CODE") %>" /></td></tr>
<tr><td>Description</td><td><textarea name="SESSION_DESCRIPTION" rows="3" cols="40"><%= vc.ParseDrToControl("session", "SESSION_DESCRIPTION") %></textarea></td></tr>
<tr><td>Début</td><td><input type="text" name="SESSION_START" value="<%= vc.ParseDrToControl("session", "SESSION_START") %>" title="aaaa-mm-jj" /></td></tr>
<tr><td>Fin</td><td><input type="text" name="SESSION_END" value="<%= vc.ParseDrToControl("session", "SESSION_END") %>" title="aaaa-mm-jj" /></td></tr>
<tr><td>Active</td><td><input type="checkbox" name="SESSION_ACTIVE"<%= vc.ParseDrToControl("session", "SESSION_ACTIVE", 2) %> /><input type="hidden" name="SESSION_ACTIVE" value="off" /></td></tr>
</table>
<input type="submit" value="Créer" />
</form>
<p><%= Html.ActionLink("Retour à la liste", "IndexSession", "Course")%></p>
</asp:Content>
