<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim methods As String() = {"", "Comptant", "Chèque", "Carte Visa", "PayPal", "Crédit client", "Points", "Comptant points", "Carte MasterCard", "Certificat cadeau", "Escompte $", "Escompte %"}
   Dim tstatuses As String() = {"", "Acceptée", "En attente de confirmation", "Confirmée", "Annulée"}%>
<h2>Transactions</h2>
<p><%= Html.ActionLink("Nouvelle transaction", "CreateTransaction", "Accounting")%> | <%= Html.ActionLink("Comptes", "Index", "Accounting")%></p>
<table>
<tr><th>No</th><th>Date</th><th>Facture</th><th>Client</th><th>Montant</th><th>Mode</th><th>Confirmation</th><th>État</th><th></th></tr>
<% For Each r As System.Data.DataRow In CType(ViewData("tableTransaction"), System.Data.DataTable).Rows
       Dim m As Integer = If(IsDBNull(r("TRANSACTION_PAYMENT_METHOD")), 0, CInt(r("TRANSACTION_PAYMENT_METHOD")))
       Dim st As Integer = If(IsDBNull(r("TRANSACTION_PAYMENT_STATUS")), 0, CInt(r("TRANSACTION_PAYMENT_STATUS")))%>
<tr><td><%= r("TRANSACTION_ID")%></td><td><%= CDate(r("TRANSACTION_DATE")).ToString("yyyy-MM-dd HH:mm")%></td>
<td><% If Not IsDBNull(r("INVOICE_ID")) Then%><%= Html.ActionLink(r("INVOICE_ID").ToString, "Details", "Invoice", New With {.id = r("INVOICE_ID")}, Nothing)%><% End If%></td>
<td><%= Html.Encode(r("CLIENT_NAME").ToString)%></td>
<td><%= If(IsDBNull(r("TRANSACTION_AMOUNT")), "", Format(r("TRANSACTION_AMOUNT"), "0.00") & " $")%></td>
<td><%= If(m > 0 And m < methods.Length, methods(m), m.ToString)%></td>
<td><%= Html.Encode(r("TRANSACTION_CONFIRMATION").ToString)%></td>
<td><%= If(st > 0 And st < tstatuses.Length, tstatuses(st), st.ToString)%></td>
<td><%= Html.ActionLink("Détails", "DetailsTransaction", "Accounting", New With {.id = r("TRANSACTION_ID")}, Nothing)%></td></tr>
<% Next%>
</table>
</asp:Content>
