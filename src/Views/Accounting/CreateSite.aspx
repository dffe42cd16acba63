<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim vc As New CoursE.ViewControlHelper.ViewControlRequest(Request, ViewData)%>
<h2>Nouveau site</h2>
<form method="post" action="<%= Url.Action("CreateSite", "Accounting") %>">
<table>
<tr><td>Code</td><td><input type="text" name="SITE_CODE" value="<%= vc.ParseDrToControl("site", "SITE_CODE") %>" /></td></tr>
<tr><td>Description</td><td><textarea name="SITE_DESCRIPTION" rows="3" cols="40"><%= vc.ParseDrToControl("site", "SITE_DESCRIPTION") %></textarea></td></tr>
<tr><td>Actif</td><td><input type="checkbox" name="SITE_ACTIVE"<%= vc.ParseDrToControl("site", "SITE_ACTIVE", 2) %> /><input type="hidden" name="SITE_ACTIVE" value="off" /></td></tr>
</table>
<input type="submit" value="Créer" />
</form>
<p><%= Html.ActionLink("Retour à la liste", "IndexSite", "Accounting")%></p>
</asp:Content>
