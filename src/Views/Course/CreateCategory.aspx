<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim vc As New CoursE.ViewControlHelper.ViewControlRequest(Request, ViewData)%>
<h2>Nouvelle catégorie</h2>
<form method="post" action="<%= Url.Action("CreateCategory", "Course") %>">
<table>
<tr><td>Code</td><td><input type="text" name="CATEGORY_CODE" value="<%= vc.ParseDrToControl("category", "CATEGORY_CODE") %>" /></td></tr>
<tr><td>Description</td><td><textarea name="CATEGORY_DESCRIPTION" rows="3" cols="40"><%= vc.ParseDrToControl("category", "CATEGORY_DESCRIPTION") %></textarea></td></tr>
<tr><td>Site</td><td><select name="SITE_ID">
<% For Each s As System.Data.DataRow In CType(ViewData("tablesite"), System.Data.DataTable).Rows%>
<option value="<%= s("SITE_ID") %>"<% If s("SITE_ID").ToString() = vc.ParseDrToControl("category", "SITE_ID") Then%> selected="selected"<% End If%>><%= Html.Encode(s("SITE_CODE"))%></option>
<% Next%>
</select></td></tr>
<tr><td>Active</td><td><input type="checkbox" name="CATEGORY_ACTIVE"<%= vc.ParseDrToControl("category", "CATEGORY_ACTIVE", 2) %> /><input type="hidden" name="CATEGORY_ACTIVE" value="off" /></td></tr>
</table>
<input type="submit" value="Créer" />
</form>
<p><%= Html.ActionLink("Retour à la liste", "IndexCategory", "Course")%></p>
</asp:Content>
