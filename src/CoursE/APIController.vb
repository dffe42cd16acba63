Imports System.Web.Mvc

Namespace CoursE.CoursE
    ''' <summary>
    ''' Controller whose CheckPayment action records a payment notification posted as form fields.
    ''' Its other actions are scaffolding that either return their view or redirect to Index.
    ''' </summary>
    Public Class APIController
        Inherits BaseController

        ''' <summary>
        ''' Finds the invoice and its transactions by the posted "custom" value. It reuses the
        ''' transaction whose confirmation equals "auth_id", or builds one, sets its status from
        ''' "payment_status" and passes it to Addtransaction. Any exception on that path is reported
        ''' by mail instead of reaching the caller.
        ''' </summary>
        Function CheckPayment(ByVal collection As FormCollection) As ActionResult
            Dim keyvaluelist As String = ""
            ' Declared before the Try so the Catch block can still read the invoice number when
            ' the failure happens after the lookup.
            Dim invoice As coursedata.invoiceRow = Nothing
            Try

                ' Appends each posted pair as "key = value<br />"; for example, fields a=1 and b=2
                ' give "a = 1<br />b = 2<br />".
                For i As Integer = 0 To collection.Count - 1
                    keyvaluelist = keyvaluelist & collection.Keys(i) & " = " & collection.Item(i) & "<br />"
                Next

                Dim accountingmodel As New AccountingModel()
                ' The same "custom" value is the key for both the invoice lookup and the
                ' transaction lookup.
                invoice = accountingmodel.GetinvoiceInfoDetail(collection.Item("custom"))
                Dim transactionlist As coursedata.transactionDataTable = accountingmodel.GettransactionByInvoice(collection.Item("custom"))
                Dim transactionitem As coursedata.transactionRow = Nothing

                ' The loop does not stop at the first match, so if several rows carry the same
                ' confirmation, the last one is kept.
                For i As Integer = 0 To transactionlist.Rows.Count - 1
                    If transactionlist.Rows(i).Item("TRANSACTION_CONFIRMATION").ToString = collection.Item("auth_id") Then
                        transactionitem = transactionlist.Rows(i)
                    End If
                Next

                ' With no matching row, a new one is filled from the posted amount, the current
                ' time, and the client and invoice ids of the looked-up invoice.
                If IsNothing(transactionitem) Then
                    transactionitem = transactionlist.NewtransactionRow()
                    transactionitem.TRANSACTION_PAYMENT_METHOD = MvcApplication.TransactionPaymentMethod.Paypal
                    ' The invariant culture makes "12.50" read as 12.50 whatever the server
                    ' culture is.
                    transactionitem.TRANSACTION_AMOUNT = Convert.ToDecimal(collection.Item("mc_gross"), System.Globalization.CultureInfo.InvariantCulture)
                    transactionitem.TRANSACTION_CREATION_DATE = Now()
                    transactionitem.TRANSACTION_LAST_MODIFICATION_DATE = Now()
                    transactionitem.CLIENT_ID = invoice.CLIENT_ID
                    transactionitem.INVOICE_ID = invoice.INVOICE_ID
                    transactionitem.TRANSACTION_CONFIRMATION = collection.Item("auth_id")
                    transactionitem.TRANSACTION_DATE = Now()
                End If

                ' Only the exact text "Completed" gives Confirmed; any other status, or a missing
                ' one, gives WaitConfirmation.
                If collection.Item("payment_status") = "Completed" Then
                    transactionitem.TRANSACTION_PAYMENT_STATUS = MvcApplication.TransactionPaymentStatus.Confirmed
                Else
                    transactionitem.TRANSACTION_PAYMENT_STATUS = MvcApplication.TransactionPaymentStatus.WaitConfirmation
                End If
                accountingmodel.Addtransaction(transactionitem)
            Catch ex As Exception
                Dim _To As New Collection()
                _To.Add("admin@company.example")
                Dim invoice_number As String = ""
                ' If the invoice lookup itself failed, invoice is Nothing and reading its number
                ' throws; the empty handler lets the mail go out with no number in the subject.
                Try
                    invoice_number = invoice.INVOICE_NUMBER
                Catch ex_int As Exception

                End Try
                CreateMail("Problème de confirmation paypal : " & invoice_number, ex.Message, _To)
            End Try

            ' Reached both after a successful save and after the error mail.
            Return View()
        End Function

        '
        ' GET: /CoursE/API/

        Function Index() As ActionResult
            Return View()
        End Function

        '
        ' GET: /CoursE/API/Schedule
        Function Schedule() As ActionResult
            ' Removing first avoids the exception TempData.Add raises for an existing key. The
            ' "hidden" value then survives the redirect to the Schedule controller's Index.
            TempData.Remove("removeheader")
            TempData.Add("removeheader", "hidden")
            Return RedirectToAction("Index", "Schedule")
        End Function

        '
        ' GET: /CoursE/API/Details/5

        Function Details(ByVal id As Integer) As ActionResult
            Return View()
        End Function

        '
        ' GET: /CoursE/API/Create

        Function Create() As ActionResult
            Return View()
        End Function

        '
        ' POST: /CoursE/API/Create

        <HttpPost()> _
        Function Create(ByVal collection As FormCollection) As ActionResult
            ' The form is ignored; the Catch returns the view only if building the redirect
            ' throws.
            Try
                Return RedirectToAction("Index")
            Catch
                Return View()
            End Try
        End Function

        '
        ' GET: /CoursE/API/Edit/5

        Function Edit(ByVal id As Integer) As ActionResult
            Return View()
        End Function

        '
        ' POST: /CoursE/API/Edit/5

        <HttpPost()> _
        Function Edit(ByVal id As Integer, ByVal collection As FormCollection) As ActionResult
            Try
                Return RedirectToAction("Index")
            Catch
                Return View()
            End Try
        End Function

        '
        ' GET: /CoursE/API/Delete/5

        Function Delete(ByVal id As Integer) As ActionResult
            Return View()
        End Function

        '
        ' POST: /CoursE/API/Delete/5

        <HttpPost()> _
        Function Delete(ByVal id As Integer, ByVal collection As FormCollection) As ActionResult
            Try
                Return RedirectToAction("Index")
            Catch
                Return View()
            End Try
        End Function

        ''' <summary>
        ''' Returns an empty Hashtable, so this controller supplies no foreign-table data.
        ''' </summary>
        Overrides Function FillForeignTable() As Hashtable
            Dim hash As New Hashtable

            Return hash
        End Function
    End Class

End Namespace
