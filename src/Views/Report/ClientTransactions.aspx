<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim transactions As System.Data.DataTable = CType(ViewData("transactiontable"), System.Data.DataTable)
   Dim total As Decimal = 0%>
<h2>Transactions par client</h2>
<% If transactions.Rows.Count = 0 Then%>
<p>Aucune donnée pour ce rapport.</p>
<% Else
       transactions.DefaultView.Sort = "CLIENT_NAME"%>
<table>
<tr><th>Client</th><th>Transactions</th><th>Montant</th></tr>
<% For Each c As System.Data.DataRow In transactions.DefaultView.ToTable(True, "CLIENT_ID", "CLIENT_NAME").Rows
       Dim filter As String = If(IsDBNull(c("CLIENT_ID")), "CLIENT_ID IS NULL", "CLIENT_ID = " & c("CLIENT_ID").ToString)
       Dim sum As Object = transactions.Compute("Sum(TRANSACTION_AMOUNT)", filter)
       Dim amount As Decimal = If(IsDBNull(sum), 0D, CDec(sum))
       total += amount%>
<tr><td><%= Html.Encode(c("CLIENT_NAME").ToString)%></td>
<td><%= transactions.Compute("Count(TRANSACTION_ID)", filter)%></td>
<td><%= Format(amount, "0.00")%> $</td></tr>
<% Next%>
</table>
<p>Total : <%= Format(total, "0.00")%> $</p>
<% End If%>
<p><%= Html.ActionLink("Retour aux rapports", "Index", "Report")%></p>
</asp:Content>
