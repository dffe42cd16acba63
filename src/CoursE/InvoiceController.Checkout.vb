Namespace CoursE.CoursE
Partial Public Class InvoiceController

    ' POST: /Invoice/Create
    ' Saves the session's cart as an invoice, then shows it.
    <HttpPost()> _
    Function Create(ByVal collection As FormCollection) As ActionResult
        ' When RefuseAccess answers True the caller goes to the login page before the session cart
        ' is read.
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")
        Dim mycart As ShoppingCart = CType(Session("ShoppingCart"), ShoppingCart)
        ' A cart can only be invoiced once a client is chosen, so a missing cart and a cart
        ' without CLIENT_INFO both go back to the schedule screen.
        If IsNothing(mycart) OrElse IsNothing(mycart.CLIENT_INFO) Then Return RedirectToAction("Index", "Schedule")

        Dim invoice_id As Integer = New AccountingModel().ProcessInscription(mycart)
        ' ProcessInscription reports failure with -1; the cart then stays in the session, so the
        ' same checkout can be posted again.
        If invoice_id = -1 Then
            ViewData.Add("Message", "La facture n'a pas pu être enregistrée")
            Return View()
        End If
        ' The cart is removed only after a successful save, so posting again finds no cart and
        ' goes to the schedule instead of making a second invoice.
        Session.Remove("ShoppingCart")
        Return RedirectToAction("Details", New With {.id = invoice_id})
    End Function

    ' Saves the payment of the form for its invoice's client, then shows that invoice.
    <NonAction()> _
    Function AddTransaction(ByVal collection As FormCollection) As ActionResult
        Dim accounting As New AccountingModel
        ' The transaction's client comes from the stored invoice looked up by the posted
        ' INVOICE_ID, not from the form.
        Dim invoice As coursedata.invoiceRow = accounting.GetinvoiceInfoDetail(collection("INVOICE_ID"))
        Dim dr As coursedata.transactionRow = New coursedata.transactionDataTable().NewtransactionRow()
        dr.INVOICE_ID = invoice.INVOICE_ID
        dr.CLIENT_ID = invoice.CLIENT_ID
        dr.TRANSACTION_PAYMENT_METHOD = collection("TRANSACTION_PAYMENT_METHOD")
        ' Every payment recorded here is marked accepted, whatever status the form carries.
        dr.TRANSACTION_PAYMENT_STATUS = MvcApplication.TransactionPaymentStatus.Accepted
        ' CDec throws on an empty or non-numeric amount, which ends the action before anything is
        ' saved.
        dr.TRANSACTION_AMOUNT = CDec(collection("TRANSACTION_AMOUNT"))
        ' TRANSACTION_CONFIRMATION is optional: when the form lacks it, the row keeps its default.
        If Not IsNothing(collection("TRANSACTION_CONFIRMATION")) Then dr.TRANSACTION_CONFIRMATION = collection("TRANSACTION_CONFIRMATION")
        ' One Now() value stamps the transaction date and both audit dates, so all three are
        ' identical.
        dr.TRANSACTION_DATE = Now()
        dr.TRANSACTION_CREATION_DATE = dr.TRANSACTION_DATE
        dr.TRANSACTION_LAST_MODIFICATION_DATE = dr.TRANSACTION_DATE
        accounting.Addtransaction(dr)
        Return RedirectToAction("Details", New With {.id = invoice.INVOICE_ID})
    End Function

End Class
End Namespace
