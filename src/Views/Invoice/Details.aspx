<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim inv As CoursE.coursedata.invoiceRow = CType(ViewData("rowinvoice"), CoursE.coursedata.invoiceRow)
   Dim statuses As String() = {"", "Non payée", "Partiellement payée", "Annulée", "Payée"}
   Dim methods As String() = {"", "Comptant", "Chèque", "Carte Visa", "PayPal", "Crédit client", "Points", "Comptant points", "Carte MasterCard", "Certificat cadeau", "Escompte $", "Escompte %"}
   Dim tstatuses As String() = {"", "Acceptée", "En attente de confirmation", "Confirmée", "Annulée"}
   If IsNothing(inv) Then%>
<h2>Facture</h2>
<p>Facture introuvable.</p>
<% Else
   Dim cart As CoursE.BaseController.ShoppingCart = CType(ViewData("ShoppingCart"), CoursE.BaseController.ShoppingCart)%>
<h2>Facture <%= Html.Encode(inv("INVOICE_NUMBER").ToString)%></h2>
<table>
<tr><th>Numéro</th><td class="number"><%= Html.Encode(inv("INVOICE_NUMBER").ToString)%></td></tr>
<tr><th>Date</th><td><%= inv.INVOICE_DATE.ToString("yyyy-MM-dd")%></td></tr>
<tr><th>Client</th><td><% If Not IsNothing(cart) AndAlso Not IsNothing(cart.CLIENT_INFO) Then%><%= Html.ActionLink(cart.CLIENT_INFO.CLIENT_FIRST_NAME & " " & cart.CLIENT_INFO.CLIENT_LAST_NAME, "Details", "Client", New With {.id = cart.CLIENT_INFO.CLIENT_ID}, Nothing)%><% Else%><%= inv("CLIENT_ID")%><% End If%></td></tr>
<tr><th>État</th><td class="status"><%= statuses(inv.INVOICE_STATUS)%></td></tr>
<tr><th>Sous-total</th><td class="subtotal"><%= Format(inv("INVOICE_SUBTOTAL"), "0.00")%> $</td></tr>
<tr><th>T.P.S.</th><td class="tax1"><%= Format(inv("INVOICE_TAX_1"), "0.00")%> $</td></tr>
<tr><th>T.V.Q.</th><td class="tax2"><%= Format(inv("INVOICE_TAX_2"), "0.00")%> $</td></tr>
<tr><th>Total</th><td class="total"><%= Format(inv.INVOICE_TOTAL, "0.00")%> $</td></tr>
<tr><th>Points utilisés</th><td class="points"><%= inv.INVOICE_POINT%></td></tr>
</table>

<h3>Articles</h3>
<% If IsNothing(cart) OrElse cart.ITEM_LIST.Count = 0 Then%>
<p>Aucun.</p>
<% Else%>
<table>
<tr><th>Article</th><th>Description</th><th>Prix</th><th>Cours</th><th>Séances</th></tr>
<% For i As Integer = 1 To cart.ITEM_LIST.Count
       Dim it As CoursE.BaseController.ShoppingItem = CType(cart.ITEM_LIST(i), CoursE.BaseController.ShoppingItem)%>
<tr><td><%= Html.Encode(it.ITEM_INFO.ITEM_CODE)%></td><td><%= Html.Encode(it.ITEM_INFO.ITEM_DESCRIPTION)%></td><td><%= Format(it.ITEM_INFO.ITEM_PRICE, "0.00")%> $</td>
<td><% For j As Integer = 1 To it.COURSE_LIST.Count
           Dim c As CoursE.coursedata.courseRow = CType(it.COURSE_LIST(j), CoursE.coursedata.courseRow)%><%= Html.Encode(c.COURSE_CODE)%><br /><% Next%></td>
<td><% For j As Integer = 1 To it.SEANCE_LIST.Count
           Dim sc As CoursE.coursedata.scheduleRow = CType(it.SEANCE_LIST(j), CoursE.coursedata.scheduleRow)%><%= sc.SCHEDULE_START.ToString("yyyy-MM-dd HH:mm")%><br /><% Next%></td></tr>
<% Next%>
</table>
<% End If%>

<h3>Transactions</h3>
<% Dim tr As System.Data.DataTable = CType(ViewData("transactionlist"), System.Data.DataTable)
   If IsNothing(tr) OrElse tr.Rows.Count = 0 Then%>
<p>Aucune.</p>
<% Else%>
<table class="transactions">
<tr><th>No</th><th>Date</th><th>Mode</th><th>Montant</th><th>Confirmation</th><th>État</th></tr>
<% For Each r As System.Data.DataRow In tr.Rows
       Dim m As Integer = If(IsDBNull(r("TRANSACTION_PAYMENT_METHOD")), 0, CInt(r("TRANSACTION_PAYMENT_METHOD")))
       Dim st As Integer = If(IsDBNull(r("TRANSACTION_PAYMENT_STATUS")), 0, CInt(r("TRANSACTION_PAYMENT_STATUS")))%>
<tr><td><%= Html.ActionLink(r("TRANSACTION_ID").ToString, "DetailsTransaction", "Accounting", New With {.id = r("TRANSACTION_ID")}, Nothing)%></td>
<td><%= CDate(r("TRANSACTION_DATE")).ToString("yyyy-MM-dd HH:mm")%></td>
<td><%= If(m > 0 And m < methods.Length, methods(m), m.ToString)%></td>
<td><%= If(IsDBNull(r("TRANSACTION_AMOUNT")), "", Format(r("TRANSACTION_AMOUNT"), "0.00") & " $")%></td>
<td><%= Html.Encode(r("TRANSACTION_CONFIRMATION").ToString)%></td>
<td><%= If(st > 0 And st < tstatuses.Length, tstatuses(st), st.ToString)%></td></tr>
<% Next%>
</table>
<% End If%>

<h3>Ajouter un paiement</h3>
<form method="post" action="<%= Url.Action("AddTransactions", "Invoice") %>">
<input type="hidden" name="id" value="<%= inv.INVOICE_ID%>" />
<table>
<tr><td>Mode</td><td><select name="transaction">
<option value="<%= CInt(CoursE.MvcApplication.TransactionPaymentMethod.Paypal)%>">Carte de crédit (PayPal)</option>
<option value="<%= CInt(CoursE.MvcApplication.TransactionPaymentMethod.ClientCredit)%>">Crédit client</option>
<option value="<%= CInt(CoursE.MvcApplication.TransactionPaymentMethod.Point)%>">Points</option>
</select></td></tr>
<tr><td>Montant</td><td><input type="text" name="amount" value="" /></td></tr>
<tr><td>Points</td><td><input type="text" name="point" value="0" /></td></tr>
</table>
<input type="submit" value="Ajouter" />
</form>
<% End If%>
</asp:Content>
