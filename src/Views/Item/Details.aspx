<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Article</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Article</h2>
<% Dim item As System.Data.DataRow = CType(ViewData("rowitem"), System.Data.DataRow)%>
<% If IsNothing(item) Then%>
<p>Article introuvable.</p>
<% Else%>
<%  Dim sessions As System.Data.DataTable = CType(ViewData("tablesession"), System.Data.DataTable)
    Dim sites As System.Data.DataTable = CType(ViewData("tablesite"), System.Data.DataTable)
    Dim accounts As System.Data.DataTable = CType(ViewData("tableaccounting"), System.Data.DataTable)
    Dim zones As System.Data.DataTable = CType(ViewData("tablezone"), System.Data.DataTable)
    Dim sessionText As String = ""
    For Each r As System.Data.DataRow In sessions.Select("SESSION_ID = " & CLng(item("SESSION_ID")))
        sessionText = r("SESSION_CODE").ToString()
    Next
    Dim siteText As String = ""
    If Not IsDBNull(item("SITE_ID")) Then
        For Each r As System.Data.DataRow In sites.Select("SITE_ID = " & CLng(item("SITE_ID")))
            siteText = r("SITE_CODE").ToString()
        Next
    End If
    Dim accountText As String = ""
    For Each r As System.Data.DataRow In accounts.Select("ACCOUNTING_ID = " & CLng(item("ACCOUNTING_ID")))
        accountText = r("ACCOUNTING_CODE").ToString() & " " & r("ACCOUNTING_DESCRIPTION").ToString()
    Next%>
<table>
<tr><th>Numéro</th><td><%= Html.Encode(item("ITEM_ID"))%></td></tr>
<tr><th>Code</th><td><%= Html.Encode(item("ITEM_CODE"))%></td></tr>
<tr><th>Description</th><td><%= Html.Encode(item("ITEM_DESCRIPTION"))%></td></tr>
<tr><th>Prix</th><td><%= Html.Encode(item("ITEM_PRICE"))%></td></tr>
<tr><th>Actif</th><td><%= IIf(CBool(item("ITEM_ACTIVE")), "Oui", "Non")%></td></tr>
<tr><th>Compte</th><td><%= Html.Encode(accountText)%></td></tr>
<tr><th>Code UPC</th><td><%= Html.Encode(item("ITEM_UPC_CODE"))%></td></tr>
<tr><th>Période</th><td><%= Html.Encode(item("ITEM_PERIOD"))%></td></tr>
<tr><th>Nombre de cours</th><td><%= Html.Encode(item("ITEM_COURSE_COUNT"))%></td></tr>
<tr><th>Session</th><td><%= Html.Encode(sessionText)%></td></tr>
<tr><th>Multiple</th><td><%= IIf(CBool(item("ITEM_MULTI")), "Oui", "Non")%></td></tr>
<tr><th>Début de la vente</th><td><%= Html.Encode(item("ITEM_SALE_START"))%></td></tr>
<tr><th>Fin de la vente</th><td><%= Html.Encode(item("ITEM_SALE_END"))%></td></tr>
<tr><th>Cours</th><td><%= Html.Encode(item("COURSE_ID"))%></td></tr>
<tr><th>Site</th><td><%= Html.Encode(siteText)%></td></tr>
<tr><th>Période de validité</th><td><%= Html.Encode(item("ITEM_VALIDITY_PERIOD"))%></td></tr>
<tr><th>Points</th><td><%= Html.Encode(item("ITEM_POINT"))%></td></tr>
<tr><th>Dernière modification</th><td><%= Html.Encode(item("ITEM_LAST_MODIFICATION_DATE"))%></td></tr>
</table>
<h3>Zones</h3>
<ul>
<% For Each lz As System.Data.DataRow In CType(ViewData("rowzoneselected"), System.Data.DataTable).Rows%>
<%  For Each z As System.Data.DataRow In zones.Select("ZONE_ID = " & CLng(lz("zone_id")))%>
<li><%= Html.Encode(z("ZONE_CODE"))%> <%= Html.Encode(z("ZONE_DESCRIPTION"))%></li>
<%  Next%>
<% Next%>
</ul>
<p><%= Html.ActionLink("Ajouter au panier", "ItemSelect", "Item", New With {.id = item("ITEM_ID")}, Nothing)%></p>
<% End If%>
<p><%= Html.ActionLink("Retour à la liste", "Index", "Item")%></p>
</asp:Content>
