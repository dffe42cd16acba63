<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim sold As System.Data.DataTable = CType(ViewData("itemclienttable"), System.Data.DataTable)
   Dim items As CoursE.coursedata.itemDataTable = CType(ViewData("itemtable"), CoursE.coursedata.itemDataTable)
   Dim total As Decimal = 0%>
<h2>Ventes par article</h2>
<% If sold.Rows.Count = 0 Then%>
<p>Aucune donnée pour ce rapport.</p>
<% Else%>
<table>
<tr><th>Article</th><th>Description</th><th>Prix</th><th>Vendus</th><th>Montant</th></tr>
<% For Each r As System.Data.DataRow In sold.DefaultView.ToTable(True, "ITEM_ID").Rows
       Dim it As CoursE.coursedata.itemRow = items.FindByITEM_ID(CLng(r("ITEM_ID")))
       Dim count As Integer = CInt(sold.Compute("Count(ITEM_CLIENT_ID)", "ITEM_ID = " & r("ITEM_ID").ToString))
       total += count * it.ITEM_PRICE%>
<tr><td><%= Html.ActionLink(it.ITEM_CODE, "Details", "Item", New With {.id = it.ITEM_ID}, Nothing)%></td>
<td><%= Html.Encode(it.ITEM_DESCRIPTION)%></td>
<td><%= Format(it.ITEM_PRICE, "0.00")%> $</td>
<td><%= count%></td>
<td><%= Format(count * it.ITEM_PRICE, "0.00")%> $</td></tr>
<% Next%>
</table>
<p>Total : <%= Format(total, "0.00")%> $</p>
<% End If%>
<p><%= Html.ActionLink("Retour aux rapports", "Index", "Report")%></p>
</asp:Content>
