<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim vc As New CoursE.ViewControlHelper.ViewControlRequest(Request, ViewData)
   Dim methods As String() = {"", "Comptant", "Chèque", "Carte Visa", "PayPal", "Crédit client", "Points", "Comptant points", "Carte MasterCard", "Certificat cadeau", "Escompte $", "Escompte %"}
   Dim tstatuses As String() = {"", "Acceptée", "En attente de confirmation", "Confirmée", "Annulée"}
   Dim m As String = vc.ParseDrToControl("transaction", "TRANSACTION_PAYMENT_METHOD")
   Dim st As String = vc.ParseDrToControl("transaction", "TRANSACTION_PAYMENT_STATUS")%>
<h2>Nouvelle transaction</h2>
<form method="post" action="<%= Url.Action("CreateTransaction", "Accounting") %>">
<table>
<tr><td>Facture (numéro interne)</td><td><input type="text" name="INVOICE_ID" value="<%= vc.ParseDrToControl("transaction", "INVOICE_ID") %>" /></td></tr>
<tr><td>Client (numéro)</td><td><input type="text" name="CLIENT_ID" value="<%= vc.ParseDrToControl("transaction", "CLIENT_ID") %>" /></td></tr>
<tr><td>Date (aaaa-mm-jj hh:mm)</td><td><input type="text" name="TRANSACTION_DATE" value="<%= vc.ParseDrToControl("transaction", "TRANSACTION_DATE") %>" /></td></tr>
<tr><td>Montant</td><td><input type="text" name="TRANSACTION_AMOUNT" value="<%= vc.ParseDrToControl("transaction", "TRANSACTION_AMOUNT") %>" /></td></tr>
<tr><td>Mode</td><td><select name="TRANSACTION_PAYMENT_METHOD">
<% For i As Integer = 1 To methods.Length - 1%><option value="<%= i%>"<%= If(m = i.ToString, " selected=""selected""", "")%>><%= methods(i)%></option><% Next%>
</select></td></tr>
<tr><td>Confirmation</td><td><input type="text" name="TRANSACTION_CONFIRMATION" value="<%= vc.ParseDrToControl("transaction", "TRANSACTION_CONFIRMATION") %>" /></td></tr>
<tr><td>État</td><td><select name="TRANSACTION_PAYMENT_STATUS">
<% For i As Integer = 1 To tstatuses.Length - 1%><option value="<%= i%>"<%= If(st = i.ToString, " selected=""selected""", "")%>><%= tstatuses(i)%></option><% Next%>
</select></td></tr>
</table>
<input type="submit" value="Créer" />
</form>
<p><%= Html.ActionLink("Retour à la liste", "IndexTransaction", "Accounting")%></p>
</asp:Content>
