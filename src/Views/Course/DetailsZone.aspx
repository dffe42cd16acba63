<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim r As CoursE.coursedata.zoneRow = CType(ViewData("rowzone"), CoursE.coursedata.zoneRow)
   If IsNothing(r) Then%>
<p>Zone introuvable.</p>
<% Else%>
<h2>Zone <%= Html.Encode(r.ZONE_CODE)%></h2>
<table>
<tr><td>Code</td><td><%= Html.Encode(r.ZONE_CODE)%></td></tr>
<tr><td>Description</td><td><%= Html.Encode(r("ZONE_DESCRIPTION"))%></td></tr>
<tr><td>Active</td><td><%= IIf(r.ZONE_ACTIVE, "oui", "non")%></td></tr>
</table>
<% End If%>
<p><%= Html.ActionLink("Retour à la liste", "IndexZone", "Course")%></p>
</asp:Content>
