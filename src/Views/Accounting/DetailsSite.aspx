<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim r As CoursE.coursedata.siteRow = CType(ViewData("rowsite"), CoursE.coursedata.siteRow)
   If IsNothing(r) Then%>
<p>Site introuvable.</p>
<% Else%>
<h2>Site <%= Html.Encode(r.SITE_CODE)%></h2>
<table>
<tr><td>Numéro</td><td><%= r.SITE_ID%></td></tr>
<tr><td>Code</td><td><%= Html.Encode(r.SITE_CODE)%></td></tr>
<tr><td>Description</td><td><%= Html.Encode(r("SITE_DESCRIPTION"))%></td></tr>
<tr><td>Actif</td><td><%= IIf(r.SITE_ACTIVE, "oui", "non")%></td></tr>
</table>
<% End If%>
<p><%= Html.ActionLink("Retour à la liste", "IndexSite", "Accounting")%></p>
</asp:Content>
