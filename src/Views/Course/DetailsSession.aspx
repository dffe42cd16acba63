<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim r As CoursE.coursedata.sessionRow = CType(ViewData("rowsession"), CoursE.coursedata.sessionRow)
   If IsNothing(r) Then%>
<p>Session introuvable.</p>
<% Else%>
<h2>Session <%= Html.Encode(r.SESSION_CODE)%></h2>
<table>
<tr><td>Code</td><td><%= Html.Encode(r.SESSION_CODE)%></td></tr>
<tr><td>Description</td><td><%= Html.Encode(r.SESSION_DESCRIPTION)%></td></tr>
<tr><td>Début</td><td><%= r.SESSION_START.ToString("yyyy-MM-dd")%></td></tr>
<tr><td>Fin</td><td><%= r.SESSION_END.ToString("yyyy-MM-dd")%></td></tr>
<tr><td>Active</td><td><%= IIf(r.SESSION_ACTIVE, "oui", "non")%></td></tr>
</table>
<% End If%>
<p><%= Html.ActionLink("Retour à la liste", "IndexSession", "Course")%></p>
</asp:Content>
