<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim methods As String() = {"", "Comptant", "Chèque", "Carte Visa", "PayPal", "Crédit client", "Points", "Comptant points", "Carte MasterCard", "Certificat cadeau", "Escompte $", "Escompte %"}
   Dim tstatuses As String() = {"", "Acceptée", "En attente de confirmation", "Confirmée", "Annulée"}
   Dim dayd As Object = ViewData("dayd")
   Dim dayText As String = ""
   If TypeOf dayd Is Date Then dayText = CDate(dayd).ToString("yyyy-MM-dd") Else dayText = CStr(dayd)
   Dim total As Decimal = 0%>
<h2>Transactions du jour</h2>
<form method="post" action="<%= Url.Action("ListTransactions", "Report") %>">
Jour (aaaa-mm-jj) : <input type="text" name="dayd" value="<%= Html.Encode(dayText)%>" />
<input type="submit" value="Afficher" />
</form>
<table>
<tr><th>No</th><th>Date</th><th>Facture</th><th>Client</th><th>Montant</th><th>Mode</th><th>Confirmation</th><th>État</th></tr>
<% For Each r As System.Data.DataRow In CType(ViewData("transactiontable"), System.Data.DataTable).Rows
       Dim m As Integer = If(IsDBNull(r("TRANSACTION_PAYMENT_METHOD")), 0, CInt(r("TRANSACTION_PAYMENT_METHOD")))
       Dim st As Integer = If(IsDBNull(r("TRANSACTION_PAYMENT_STATUS")), 0, CInt(r("TRANSACTION_PAYMENT_STATUS")))
       If Not IsDBNull(r("TRANSACTION_AMOUNT")) Then total += CDec(r("TRANSACTION_AMOUNT"))%>
<tr><td><%= Html.ActionLink(r("TRANSACTION_ID").ToString, "DetailsTransaction", "Accounting", New With {.id = r("TRANSACTION_ID")}, Nothing)%></td>
<td><%= CDate(r("TRANSACTION_DATE")).ToString("yyyy-MM-dd HH:mm")%></td>
<td><% If Not IsDBNull(r("INVOICE_ID")) Then%><%= Html.ActionLink(r("INVOICE_ID").ToString, "Details", "Invoice", New With {.id = r("INVOICE_ID")}, Nothing)%><% End If%></td>
<td><%= Html.Encode(r("CLIENT_NAME").ToString)%></td>
<td><%= If(IsDBNull(r("TRANSACTION_AMOUNT")), "", Format(r("TRANSACTION_AMOUNT"), "0.00") & " $")%></td>
<td><%= If(m > 0 And m < methods.Length, methods(m), m.ToString)%></td>
<td><%= Html.Encode(r("TRANSACTION_CONFIRMATION").ToString)%></td>
<td><%= If(st > 0 And st < tstatuses.Length, tstatuses(st), st.ToString)%></td></tr>
<% Next%>
</table>
<p>Total : <%= Format(total, "0.00")%> $</p>
<p><%= Html.ActionLink("Retour aux rapports", "Index", "Report")%></p>
</asp:Content>
