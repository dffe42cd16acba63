<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<%  Dim page As String = CStr(ViewData("PageName"))
    Dim table As System.Data.DataTable
    Select Case page
        Case "Session"
            table = New CoursE.coursedata.sessionDataTable
        Case "Zone"
            table = New CoursE.coursedata.zoneDataTable
        Case "Venue"
            table = New CoursE.coursedata.venueDataTable
        Case Else
            table = New System.Data.DataTable
    End Select%>
<h2>Nouveau : <%= Html.Encode(page)%></h2>
<form method="post" action="<%= Url.Action("SubCreate", "Course") %>">
<input type="hidden" name="screen_type" value="<%= Html.AttributeEncode(page) %>" />
<table>
<% For Each col As System.Data.DataColumn In table.Columns
       If Not col.ColumnName.EndsWith("_ID") AndAlso Not col.ColumnName.EndsWith("_LAST_MODIFICATION_DATE") Then%>
<tr><td><%= Html.Encode(col.ColumnName)%></td><td>
<% If col.DataType Is GetType(Boolean) Then%>
<select name="<%= col.ColumnName %>"><option value="true">oui</option><option value="false"<% If Request.Form(col.ColumnName) = "false" Then%> selected="selected"<% End If%>>non</option></select>
<% Else%>
<input type="text" name="<%= col.ColumnName %>" value="<%= Html.AttributeEncode(Request.Form(col.ColumnName)) %>" />
<% End If%>
</td></tr>
<%     End If
   Next%>
</table>
<input type="submit" value="Créer" />
</form>
<p><%= Html.ActionLink("Retour à la liste", "SubIndex", "Course", New With {.id = page}, Nothing)%></p>
</asp:Content>
