<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<%@ Register Src="~/TimePicker1.ascx" TagName="TimePicker1" TagPrefix="uc" %>
<%@ Register Src="~/NumericInput.ascx" TagName="NumericInput" TagPrefix="uc" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim vc As New CoursE.ViewControlHelper.ViewControlRequest(Request, ViewData)%>
<%  ' The options of a foreign-key choice: every row of the table, the current value selected.
    Dim Options As Func(Of Object, String, String, String, String) = Function(table As Object, valueColumn As String, textColumn As String, current As String) As String
                                                                         Dim sb As New System.Text.StringBuilder
                                                                         For Each r As System.Data.DataRow In CType(table, System.Data.DataTable).Rows
                                                                             Dim v As String = r(valueColumn).ToString()
                                                                             sb.Append("<option value=""" & HttpUtility.HtmlAttributeEncode(v) & """")
                                                                             If v = current Then sb.Append(" selected=""selected""")
                                                                             sb.Append(">" & HttpUtility.HtmlEncode(r(textColumn).ToString()) & "</option>")
                                                                         Next
                                                                         Return sb.ToString()
                                                                     End Function%>
<h2>Nouveau cours</h2>
<form method="post" action="<%= Url.Action("Create", "Course") %>">
<table>
<tr><td>Code</td><td><input type="text" name="COURSE_CODE" value="<%= vc.ParseDrToControl("course", "COURSE_CODE") %>" /></td></tr>
<tr><td>Description</td><td><textarea name="COURSE_DESCRIPTION" rows="3" cols="40"><%= vc.ParseDrToControl("course", "COURSE_DESCRIPTION") %></textarea></td></tr>
<tr><td>Session</td><td><select name="SESSION_ID"><%= Options(ViewData("tablesession"), "SESSION_ID", "SESSION_CODE", vc.ParseDrToControl("course", "SESSION_ID")) %></select></td></tr>
<tr><td>Site</td><td><select name="SITE_ID"><option value="NULL">(aucun)</option><%= Options(ViewData("tablesite"), "SITE_ID", "SITE_CODE", vc.ParseDrToControl("course", "SITE_ID")) %></select></td></tr>
<tr><td>Zone</td><td><select name="ZONE_ID"><option value="NULL">(aucune)</option><%= Options(ViewData("tablezone"), "ZONE_ID", "ZONE_CODE", vc.ParseDrToControl("course", "ZONE_ID")) %></select></td></tr>
<tr><td>Lieu</td><td><select name="VENUE_ID"><%= Options(ViewData("tablevenue"), "VENUE_ID", "VENUE_CODE", vc.ParseDrToControl("course", "VENUE_ID")) %></select></td></tr>
<tr><td>Professeur</td><td><select name="EMPLOYEE_ID"><option value="NULL">(aucun)</option>
<% For Each t As System.Data.DataRow In CType(ViewData("tableemployee"), System.Data.DataTable).Rows%>
<option value="<%= t("CLIENT_ID") %>"<% If t("CLIENT_ID").ToString() = vc.ParseDrToControl("course", "EMPLOYEE_ID") Then%> selected="selected"<% End If%>><%= Html.Encode(t("CLIENT_FIRST_NAME").ToString() & " " & t("CLIENT_LAST_NAME").ToString())%></option>
<% Next%>
</select></td></tr>
<tr><td>Catégories</td><td><select name="CATEGORY_ID" multiple="multiple" size="5">
<%  Dim chosen As New System.Collections.Generic.List(Of String)
    If Not IsNothing(Request.Form("CATEGORY_ID")) Then
        chosen.AddRange(Request.Form("CATEGORY_ID").Split(","c))
    Else
        For Each l As System.Data.DataRow In CType(ViewData("rowcategoryselected"), System.Data.DataTable).Rows
            chosen.Add(l("CATEGORY_ID").ToString())
        Next
    End If
    For Each c As System.Data.DataRow In CType(ViewData("tablecategory"), System.Data.DataTable).Rows%>
<option value="<%= c("CATEGORY_ID") %>"<% If chosen.Contains(c("CATEGORY_ID").ToString()) Then%> selected="selected"<% End If%>><%= Html.Encode(c("CATEGORY_CODE"))%></option>
<% Next%>
</select></td></tr>
<tr><td>Date de début</td><td><input type="text" name="COURSE_DATE_START" value="<%= vc.ParseDrToControl("course", "COURSE_DATE_START") %>" title="aaaa-mm-jj" /></td></tr>
<tr><td>Jour</td><td><select name="COURSE_D_O_W">
<% For d As Integer = 0 To 6%>
<option value="<%= d %>"<% If d.ToString() = vc.ParseDrToControl("course", "COURSE_D_O_W") Then%> selected="selected"<% End If%>><%= Split("lundi mardi mercredi jeudi vendredi samedi dimanche")(d)%></option>
<% Next%>
</select></td></tr>
<% StartHour.Value = vc.ParseDrToControl("course", "COURSE_START_HOUR")%>
<tr><td>Heure de début</td><td><uc:TimePicker1 ID="StartHour" runat="server" Name="COURSE_START_HOUR" /></td></tr>
<% EndHour.Value = vc.ParseDrToControl("course", "COURSE_END_HOUR")%>
<tr><td>Heure de fin</td><td><uc:TimePicker1 ID="EndHour" runat="server" Name="COURSE_END_HOUR" /></td></tr>
<% SessionCount.Attributes("value") = vc.ParseDrToControl("course", "COURSE_SESSION_COUNT")%>
<tr><td>Nombre de semaines</td><td><uc:NumericInput ID="SessionCount" runat="server" name="COURSE_SESSION_COUNT" /></td></tr>
<% MaxInscription.Attributes("value") = vc.ParseDrToControl("course", "COURSE_MAX_INSCRIPTION")%>
<tr><td>Inscriptions maximum</td><td><uc:NumericInput ID="MaxInscription" runat="server" name="COURSE_MAX_INSCRIPTION" /></td></tr>
<% CoursePoint.Attributes("value") = vc.ParseDrToControl("course", "COURSE_POINT")%>
<tr><td>Points</td><td><uc:NumericInput ID="CoursePoint" runat="server" name="COURSE_POINT" /></td></tr>
<tr><td>Actif</td><td><select name="COURSE_ACTIVE"><option value="1">oui</option><option value="0"<% If vc.ParseDrToControl("course", "COURSE_ACTIVE") = "0" Then%> selected="selected"<% End If%>>non</option></select></td></tr>
<tr><td>Multipasse</td><td><input type="checkbox" name="COURSE_IS_MULTIPASS"<%= vc.ParseDrToControl("course", "COURSE_IS_MULTIPASS", 2) %> /><input type="hidden" name="COURSE_IS_MULTIPASS" value="off" /></td></tr>
<tr><td>Pénalité de retard</td><td><input type="checkbox" name="COURSE_IS_LATE_PENALTY"<%= vc.ParseDrToControl("course", "COURSE_IS_LATE_PENALTY", 2) %> /><input type="hidden" name="COURSE_IS_LATE_PENALTY" value="off" /></td></tr>
<tr><td>Note</td><td><textarea name="COURSE_NOTE" rows="3" cols="40"><%= vc.ParseDrToControl("course", "COURSE_NOTE") %></textarea></td></tr>
<tr><td>Vendu comme article</td><td><input type="checkbox" name="COURSE_IS_ITEM"<%= vc.ParseDrToControl("course", "COURSE_IS_ITEM", 2) %> /><input type="hidden" name="COURSE_IS_ITEM" value="off" /></td></tr>
<tr><td>Compte de l'article</td><td><select name="iteminfo_ACCOUNTING_ID"><%= Options(ViewData("tableaccounting"), "ACCOUNTING_ID", "ACCOUNTING_CODE", Request.Form("iteminfo_ACCOUNTING_ID")) %></select></td></tr>
<tr><td>Prix de l'article</td><td><input type="text" name="iteminfo_ITEM_PRICE" value="<%= Html.Encode(Request.Form("iteminfo_ITEM_PRICE")) %>" /></td></tr>
<tr><td>Début de la vente</td><td><input type="text" name="iteminfo_ITEM_SALE_START" value="<%= Html.Encode(Request.Form("iteminfo_ITEM_SALE_START")) %>" title="aaaa-mm-jj" /></td></tr>
<tr><td>Fin de la vente</td><td><input type="text" name="iteminfo_ITEM_SALE_END" value="<%= Html.Encode(Request.Form("iteminfo_ITEM_SALE_END")) %>" title="aaaa-mm-jj" /></td></tr>
</table>
<input type="submit" value="Créer" />
</form>
</asp:Content>
