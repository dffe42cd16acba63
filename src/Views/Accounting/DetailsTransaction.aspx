<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim methods As String() = {"", "Comptant", "Chèque", "Carte Visa", "PayPal", "Crédit client", "Points", "Comptant points", "Carte MasterCard", "Certificat cadeau", "Escompte $", "Escompte %"}
   Dim tstatuses As String() = {"", "Acceptée", "En attente de confirmation", "Confirmée", "Annulée"}
   Dim r As CoursE.coursedata.transactionRow = CType(ViewData("rowtransaction"), CoursE.coursedata.transactionRow)
   If IsNothing(r) Then%>
<p>Transaction introuvable.</p>
<% Else
   Dim m As Integer = If(IsDBNull(r("TRANSACTION_PAYMENT_METHOD")), 0, CInt(r("TRANSACTION_PAYMENT_METHOD")))
   Dim st As Integer = If(IsDBNull(r("TRANSACTION_PAYMENT_STATUS")), 0, CInt(r("TRANSACTION_PAYMENT_STATUS")))%>
<h2>Transaction <%= r.TRANSACTION_ID%></h2>
<table>
<tr><td>Date</td><td><%= r.TRANSACTION_DATE.ToString("yyyy-MM-dd HH:mm")%></td></tr>
<tr><td>Facture</td><td><% If Not IsDBNull(r("INVOICE_ID")) Then%><%= Html.ActionLink(r("INVOICE_ID").ToString, "Details", "Invoice", New With {.id = r("INVOICE_ID")}, Nothing)%><% End If%></td></tr>
<tr><td>Client</td><td><%= Html.Encode(r("CLIENT_NAME").ToString)%> (n° <%= r("CLIENT_ID")%>)</td></tr>
<tr><td>Montant</td><td><%= If(IsDBNull(r("TRANSACTION_AMOUNT")), "", Format(r("TRANSACTION_AMOUNT"), "0.00") & " $")%></td></tr>
<tr><td>Mode</td><td><%= If(m > 0 And m < methods.Length, methods(m), m.ToString)%></td></tr>
<tr><td>Confirmation</td><td><%= Html.Encode(r("TRANSACTION_CONFIRMATION").ToString)%></td></tr>
<tr><td>État</td><td><%= If(st > 0 And st < tstatuses.Length, tstatuses(st), st.ToString)%></td></tr>
<tr><td>Créée le</td><td><%= r.TRANSACTION_CREATION_DATE.ToString("yyyy-MM-dd HH:mm")%></td></tr>
</table>
<% End If%>
<p><%= Html.ActionLink("Retour à la liste", "IndexTransaction", "Accounting")%></p>
</asp:Content>
