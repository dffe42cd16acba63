<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim r As CoursE.coursedata.categoryRow = CType(ViewData("rowcategory"), CoursE.coursedata.categoryRow)
   If IsNothing(r) Then%>
<p>Catégorie introuvable.</p>
<% Else
       Dim siteCode As String = ""
       For Each s As System.Data.DataRow In CType(ViewData("tablesite"), System.Data.DataTable).Rows
           If s("SITE_ID").ToString() = r("SITE_ID").ToString() Then siteCode = s("SITE_CODE").ToString()
       Next%>
<h2>Catégorie <%= Html.Encode(r.CATEGORY_CODE)%></h2>
<table>
<tr><td>Code</td><td><%= Html.Encode(r.CATEGORY_CODE)%></td></tr>
<tr><td>Description</td><td><%= Html.Encode(r("CATEGORY_DESCRIPTION"))%></td></tr>
<tr><td>Site</td><td><%= Html.Encode(siteCode)%></td></tr>
<tr><td>Active</td><td><%= IIf(r.CATEGORY_ACTIVE, "oui", "non")%></td></tr>
</table>
<% End If%>
<p><%= Html.ActionLink("Retour à la liste", "IndexCategory", "Course")%></p>
</asp:Content>
