<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim vc As New CoursE.ViewControlHelper.ViewControlRequest(Request, ViewData)%>
<h2>Nouveau compte</h2>
<form method="post" action="<%= Url.Action("Create", "Accounting") %>">
<table>
<tr><td>Code</td><td><input type="text" name="ACCOUNTING_CODE" value="<%= vc.ParseDrToControl("accounting", "ACCOUNTING_CODE") %>" /></td></tr>
<tr><td>Description</td><td><textarea name="ACCOUNTING_DESCRIPTION" rows="3" cols="40"><%= vc.ParseDrToControl("accounting", "ACCOUNTING_DESCRIPTION") %></textarea></td></tr>
<tr><td>Actif</td><td><input type="checkbox" name="ACCOUNTING_ACTIVE"<%= vc.ParseDrToControl("accounting", "ACCOUNTING_ACTIVE", 2) %> /><input type="hidden" name="ACCOUNTING_ACTIVE" value="off" /></td></tr>
</table>
<input type="submit" value="Créer" />
</form>
<p><%= Html.ActionLink("Retour à la liste", "Index", "Accounting")%></p>
</asp:Content>
