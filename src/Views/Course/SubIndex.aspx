<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<%  Dim page As String = CStr(ViewData("PageName"))
    Dim table As System.Data.DataTable = CType(ViewData("table"), System.Data.DataTable)%>
<h2><%= Html.Encode(page)%></h2>
<p><%= Html.ActionLink("Nouveau", "SubCreate", "Course", New With {.id = page}, Nothing)%></p>
<table>
<tr><% For Each col As System.Data.DataColumn In table.Columns%><th><%= Html.Encode(col.ColumnName)%></th><% Next%><th></th></tr>
<% For Each r As System.Data.DataRow In table.Rows%>
<tr><% For Each col As System.Data.DataColumn In table.Columns%><td><%= Html.Encode(r(col))%></td><% Next%>
<td><a href="<%= Url.Action("SubDetails", "Course", New With {.ScreenName = page, .id = r(page.ToUpper() & "_ID")}) %>">Détails</a></td></tr>
<% Next%>
</table>
</asp:Content>
