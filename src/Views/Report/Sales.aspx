<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim invoices As System.Data.DataTable = CType(ViewData("invoicetable"), System.Data.DataTable)
   Dim statuses As String() = {"", "Non payée", "Partiellement payée", "Annulée", "Payée"}
   Dim money As Func(Of Object, String) = Function(v) If(IsDBNull(v), "", Format(v, "0.00") & " $")
   Dim total As Decimal = 0%>
<h2>Ventes</h2>
<% If invoices.Rows.Count = 0 Then%>
<p>Aucune donnée pour ce rapport.</p>
<% Else%>
<table>
<tr><th>No</th><th>Numéro</th><th>Date</th><th>Client</th><th>Sous-total</th><th>T.P.S.</th><th>T.V.Q.</th><th>Total</th><th>État</th></tr>
<% For Each r As System.Data.DataRow In invoices.Rows
       Dim st As Integer = CInt(r("INVOICE_STATUS"))
       total += CDec(r("INVOICE_TOTAL"))%>
<tr><td><%= Html.ActionLink(r("INVOICE_ID").ToString, "Details", "Invoice", New With {.id = r("INVOICE_ID")}, Nothing)%></td>
<td><%= Html.Encode(r("INVOICE_NUMBER").ToString)%></td>
<td><%= CDate(r("INVOICE_DATE")).ToString("yyyy-MM-dd")%></td>
<td><%= r("CLIENT_ID")%></td>
<td><%= money(r("INVOICE_SUBTOTAL"))%></td>
<td><%= money(r("INVOICE_TAX_1"))%></td>
<td><%= money(r("INVOICE_TAX_2"))%></td>
<td><%= money(r("INVOICE_TOTAL"))%></td>
<td><%= If(st > 0 And st < statuses.Length, statuses(st), st.ToString)%></td></tr>
<% Next%>
</table>
<p>Total : <%= Format(total, "0.00")%> $</p>
<% End If%>
<p><%= Html.ActionLink("Retour aux rapports", "Index", "Report")%></p>
</asp:Content>
