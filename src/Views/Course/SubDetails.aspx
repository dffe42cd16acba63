<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<%  Dim page As String = CStr(ViewData("PageName"))
    Dim r As System.Data.DataRow = CType(ViewData("row"), System.Data.DataRow)%>
<h2><%= Html.Encode(page)%></h2>
<% If IsNothing(r) Then%>
<p>Aucune fiche.</p>
<% Else%>
<table>
<% For Each col As System.Data.DataColumn In r.Table.Columns%>
<tr><td><%= Html.Encode(col.ColumnName)%></td><td><%= Html.Encode(r(col))%></td></tr>
<% Next%>
</table>
<% End If%>
<p><%= Html.ActionLink("Retour à la liste", "SubIndex", "Course", New With {.id = page}, Nothing)%></p>
</asp:Content>
