Imports System.Web.Mvc
Imports System.Web.Routing


Namespace CoursE.CoursE
Partial Public Class InvoiceController
    Inherits BaseController

    ' GET: /Invoice/

    Function Index() As ActionResult



        Return View()
    End Function

    Function EditTransaction() As ActionResult

    End Function


    ''' <summary>
    ''' Builds a FormCollection in code instead of reading one from the request, so AddTransaction
    ''' receives the same shape as a posted form. Every branch sets the invoice id, payment method
    ''' and amount.
    ''' </summary>
    Function AddTransactions(id As Integer, ByVal transaction As TransactionPaymentMethod, amount As Decimal, point As Integer) As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")

        Dim collection As New FormCollection

        Select Case transaction
            Case TransactionPaymentMethod.Point
                collection.Add("INVOICE_ID", id)
                collection.Add("TRANSACTION_PAYMENT_METHOD", TransactionPaymentMethod.Point)
                collection.Add("TRANSACTION_AMOUNT", amount)
                ' Only point payments carry a confirmation text built from the point count. For
                ' example, point = 250 gives "250 Points".
                collection.Add("TRANSACTION_CONFIRMATION", (point.ToString + " Points"))
            Case TransactionPaymentMethod.ClientCredit
                collection.Add("INVOICE_ID", id)
                collection.Add("TRANSACTION_PAYMENT_METHOD", TransactionPaymentMethod.ClientCredit)
                collection.Add("TRANSACTION_AMOUNT", amount)

            ' Any method other than Point or ClientCredit lands here and is always recorded as
            ' PAYPAL, whatever value was passed in.
            Case Else 'Par carte de credit
                collection.Add("INVOICE_ID", id)
                collection.Add("TRANSACTION_PAYMENT_METHOD", TransactionPaymentMethod.PAYPAL)
                collection.Add("TRANSACTION_AMOUNT", amount)

        End Select

        ' Saving is delegated to AddTransaction with the built collection, and its result is
        ' returned as this action's result.
        Return AddTransaction(collection)

    End Function

    ''' <summary>
    ''' Shows one invoice with its transaction list and a ShoppingCart rebuilt from that invoice, so
    ''' the view can show the purchased lines.
    ''' </summary>
    Function Details(id As Integer) As ActionResult
        If RefuseAccess() Then Return RedirectToAction("Index", "Login")

        Dim invoiceCtrl As New AccountingModel
        Dim invoiceRow As coursedata.invoiceRow = invoiceCtrl.GetinvoiceInfoDetail(id)
        Dim transactionTable As DataTable = invoiceCtrl.GettransactionByInvoice(id)
        ViewData.Add("rowinvoice", invoiceRow)
        Dim mycart As New ShoppingCart
        mycart.GetCartFromInvoice(id)
        ViewData.Add("ShoppingCart", mycart)

        ViewData.Add("transactionlist", transactionTable)
        If Not IsNothing(Session("transactionlist")) Then

        End If
        Return View()
    End Function

    ' GET: /Invoice/Create

    Function Create() As ActionResult
        ' The create view is reached only with a cart in session that has an identified client.
        ' With no cart, the user goes back to the Schedule index. With a cart but no CLIENT_INFO,
        ' the user also goes back there, with a TempData message.
        If Not IsNothing(Session("ShoppingCart")) Then

            Dim mycart As ShoppingCart = CType(Session("ShoppingCart"), ShoppingCart)
            If IsNothing(mycart.CLIENT_INFO) Then
                TempData.Add("Message", "Aucun client identifié pour le panier")
                Return RedirectToAction("Index", "Schedule")
            End If


            Return View()
        End If
        Return RedirectToAction("Index", "Schedule")
    End Function

    ' GET: /Invoice/Edit/5

    Function Edit(ByVal id As Integer) As ActionResult
        Return View()
    End Function

    ' POST: /Invoice/Edit/5

    <HttpPost()> _
    Function Edit(ByVal id As Integer, ByVal collection As FormCollection) As ActionResult
        Try

            Return RedirectToAction("Index")
        Catch
            Return View()
        End Try
    End Function

    ' GET: /Invoice/Delete/5

    Function Delete(ByVal id As Integer) As ActionResult
        Return View()
    End Function

    ' POST: /Invoice/Delete/5

    <HttpPost()> _
    Function Delete(ByVal id As Integer, ByVal collection As FormCollection) As ActionResult
        Try

            Return RedirectToAction("Index")
        Catch
            Return View()
        End Try
    End Function

    ''' <summary>
    ''' Invoice views need no lookup tables from this override, so the Hashtable it returns is
    ''' empty.
    ''' </summary>
    Public Overrides Function FillForeignTable() As Hashtable
        Dim listingTable As New Hashtable

        Return listingTable
    End Function

End Class
End Namespace
