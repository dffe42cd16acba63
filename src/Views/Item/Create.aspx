<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Créer un article</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Créer un article</h2>
<%  Dim h As New CoursE.ViewControlHelper.ViewControlRequest(Request, ViewData)
    Dim selectedZones As New System.Collections.Generic.List(Of String)
    If Not IsNothing(Request.Params("ZONE_ID")) Then
        selectedZones.AddRange(Request.Params("ZONE_ID").Split(","c))
    End If
    For Each lz As System.Data.DataRow In CType(ViewData("rowzoneselected"), System.Data.DataTable).Rows
        selectedZones.Add(lz("zone_id").ToString())
    Next%>
<form method="post" action="<%= Url.Action("Create", "Item") %>">
<table>
<tr><td>Code</td><td><input type="text" name="ITEM_CODE" value="<%= h.ParseDrToControl("item", "ITEM_CODE") %>" /></td></tr>
<tr><td>Description</td><td><textarea name="ITEM_DESCRIPTION"><%= h.ParseDrToControl("item", "ITEM_DESCRIPTION") %></textarea></td></tr>
<tr><td>Prix</td><td><input type="text" name="ITEM_PRICE" value="<%= h.ParseDrToControl("item", "ITEM_PRICE") %>" /></td></tr>
<tr><td>Actif</td><td><input type="checkbox" name="ITEM_ACTIVE"<%= h.ParseDrToControl("item", "ITEM_ACTIVE", 2) %> /><input type="hidden" name="ITEM_ACTIVE" value="off" /></td></tr>
<tr><td>Compte</td><td><select name="ACCOUNTING_ID"><option value=""></option>
<% For Each r As System.Data.DataRow In CType(ViewData("tableaccounting"), System.Data.DataTable).Rows%>
<option value="<%= r("ACCOUNTING_ID") %>"<%= IIf(h.ParseDrToControl("item", "ACCOUNTING_ID") = r("ACCOUNTING_ID").ToString(), " selected=""selected""", "") %>><%= Html.Encode(r("ACCOUNTING_CODE"))%> <%= Html.Encode(r("ACCOUNTING_DESCRIPTION"))%></option>
<% Next%>
</select></td></tr>
<tr><td>Code UPC</td><td><input type="text" name="ITEM_UPC_CODE" value="<%= h.ParseDrToControl("item", "ITEM_UPC_CODE") %>" /></td></tr>
<tr><td>Période</td><td><input type="text" name="ITEM_PERIOD" value="<%= h.ParseDrToControl("item", "ITEM_PERIOD") %>" /></td></tr>
<tr><td>Nombre de cours</td><td><input type="text" name="ITEM_COURSE_COUNT" value="<%= h.ParseDrToControl("item", "ITEM_COURSE_COUNT") %>" /></td></tr>
<tr><td>Session</td><td><select name="SESSION_ID"><option value=""></option>
<% For Each r As System.Data.DataRow In CType(ViewData("tablesession"), System.Data.DataTable).Rows%>
<option value="<%= r("SESSION_ID") %>"<%= IIf(h.ParseDrToControl("item", "SESSION_ID") = r("SESSION_ID").ToString(), " selected=""selected""", "") %>><%= Html.Encode(r("SESSION_CODE"))%></option>
<% Next%>
</select></td></tr>
<tr><td>Multiple</td><td><input type="checkbox" name="ITEM_MULTI"<%= h.ParseDrToControl("item", "ITEM_MULTI", 2) %> /><input type="hidden" name="ITEM_MULTI" value="off" /></td></tr>
<tr><td>Début de la vente (aaaa-mm-jj)</td><td><input type="text" name="ITEM_SALE_START" value="<%= h.ParseDrToControl("item", "ITEM_SALE_START") %>" /></td></tr>
<tr><td>Fin de la vente (aaaa-mm-jj)</td><td><input type="text" name="ITEM_SALE_END" value="<%= h.ParseDrToControl("item", "ITEM_SALE_END") %>" /></td></tr>
<tr><td>Numéro du cours</td><td><input type="text" name="COURSE_ID" value="<%= h.ParseDrToControl("item", "COURSE_ID") %>" /></td></tr>
<tr><td>Site</td><td><select name="SITE_ID"><option value=""></option>
<% For Each r As System.Data.DataRow In CType(ViewData("tablesite"), System.Data.DataTable).Rows%>
<option value="<%= r("SITE_ID") %>"<%= IIf(h.ParseDrToControl("item", "SITE_ID") = r("SITE_ID").ToString(), " selected=""selected""", "") %>><%= Html.Encode(r("SITE_CODE"))%></option>
<% Next%>
</select></td></tr>
<tr><td>Période de validité</td><td><input type="text" name="ITEM_VALIDITY_PERIOD" value="<%= h.ParseDrToControl("item", "ITEM_VALIDITY_PERIOD") %>" /></td></tr>
<tr><td>Points</td><td><input type="text" name="ITEM_POINT" value="<%= h.ParseDrToControl("item", "ITEM_POINT") %>" /></td></tr>
<tr><td>Zones</td><td>
<% For Each r As System.Data.DataRow In CType(ViewData("tablezone"), System.Data.DataTable).Rows%>
<label><input type="checkbox" name="ZONE_ID" value="<%= r("ZONE_ID") %>"<%= IIf(selectedZones.Contains(r("ZONE_ID").ToString()), " checked=""checked""", "") %> /> <%= Html.Encode(r("ZONE_CODE"))%></label><br />
<% Next%>
</td></tr>
</table>
<input type="submit" value="Créer" />
</form>
<p><%= Html.ActionLink("Retour à la liste", "Index", "Item")%></p>
</asp:Content>
