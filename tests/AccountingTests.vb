Imports System.Text.RegularExpressions
Imports Xunit

Public Class AccountingTests
    ''' <summary>Posts a transaction through Accounting/CreateTransaction and returns the page it lands on.</summary>
    Private Shared Function NewTransaction(s As Site, invoice As String, day As String, amount As String, confirmation As String) As String
        s.GetPage("Accounting/CreateTransaction")
        ' Every transaction is posted with payment method 2, which the details page shows as
        ' Chèque, as a test below checks.
        Return s.Post("Accounting/CreateTransaction", "INVOICE_ID", invoice, "TRANSACTION_DATE", day, "TRANSACTION_AMOUNT", amount,
                      "TRANSACTION_PAYMENT_METHOD", "2", "TRANSACTION_CONFIRMATION", confirmation, "TRANSACTION_PAYMENT_STATUS", "1")
    End Function

    <Fact>
    Public Sub AccountAndSiteCreatedThroughTheirScreensShowInTheirListsAndDetails()
        Dim s = Site.Admin()
        ' Accounts and sites share one flow with the same field names under the ACCOUNTING_ or
        ' SITE_ prefix, e.g. Accounting/CreateSite with SITE_CODE, then
        ' Accounting/DetailsSite/{id}.
        For Each x In {New With {.create = "Create", .prefix = "ACCOUNTING", .details = "Details"},
                       New With {.create = "CreateSite", .prefix = "SITE", .details = "DetailsSite"}}
            Dim code = Site.Unique("K")
            s.GetPage("Accounting/" & x.create)
            Dim list = s.Post("Accounting/" & x.create, x.prefix & "_CODE", code, x.prefix & "_DESCRIPTION", "desc " & code, x.prefix & "_ACTIVE", "on")
            ' IdAfter is given the list page the create post lands on, the unique code and the
            ' details-link pattern whose group captures the id.
            Dim id = IdAfter(list, code, "Accounting/" & x.details & "/(\d+)")
            Dim page = s.GetPage("Accounting/" & x.details & "/" & id)
            Assert.Contains("<td>desc " & code & "</td>", page)
            ' The checkbox value "on" must show as oui on the details page.
            Assert.Contains("<td>Actif</td><td>oui</td>", page)
        Next
    End Sub

    <Fact>
    Public Sub AnAccountAndASiteSentWithTheBoxUncheckedAreListedInactive()
        Dim s = Site.Admin()
        For Each x In {New With {.create = "Create", .prefix = "ACCOUNTING"}, New With {.create = "CreateSite", .prefix = "SITE"}}
            Dim code = Site.Unique("K")
            ' a browser sends the form's hidden field alone for an unchecked box
            Assert.Contains("<input type=""hidden"" name=""" & x.prefix & "_ACTIVE"" value=""off"" />", s.GetPage("Accounting/" & x.create))
            ' Posting only "off" imitates that browser post; the row holding the code must then
            ' show non before that row ends.
            Dim list = s.Post("Accounting/" & x.create, x.prefix & "_CODE", code, x.prefix & "_DESCRIPTION", "desc " & code, x.prefix & "_ACTIVE", "off")
            ' (?s) lets the dot cross line breaks, and the negative lookahead keeps the match
            ' inside the code's own table row.
            Assert.Matches("(?s)" & code & "</td>(?:(?!</tr>).)*<td>non</td>", list)
        Next
    End Sub

    <Fact>
    Public Sub ReportsShowTheInvoiceThePaymentsOfItsClientAndTheItemsSold()
        Dim s = Site.Admin()
        Dim ref = NewSessionAndAccount(s)
        Dim a = Site.Unique("I"), b = Site.Unique("I"), last = Site.Unique("N")
        ' Two items priced 10 and 30 are sold on one invoice to a new client.
        Dim invoice = Checkout(s, NewClient(s, last), NewItem(s, a, "10", "0", ref), NewItem(s, b, "30", "0", ref))
        ' Payments of 15 and 5 total 20, less than the invoice total, so the invoice must read
        ' Partiellement payée.
        Pay(s, invoice, "1", "15")
        Pay(s, invoice, "1", "5")
        ' The sales report must show 45.99 for items worth 10 + 30 = 40; the row is matched from
        ' the invoice's details link up to the end of that row.
        Assert.Matches("(?s)Invoice/Details/" & invoice & """(?:(?!</tr>).)*<td>45.99 \$</td>\s*<td>Partiellement payée</td>", s.GetPage("Report/Sales"))
        ' The client report counts the 2 payments and sums them to 20.00.
        Assert.Matches(last & "</td>\s*<td>2</td>\s*<td>20.00 \$</td>", s.GetPage("Report/ClientTransactions"))
        Dim items = s.GetPage("Report/ItemSales")
        ' Each item is listed with its price and a sold count of 1; the cell between them is not
        ' checked.
        Assert.Matches(a & "</a></td>\s*<td>[^<]*</td>\s*<td>10.00 \$</td>\s*<td>1</td>", items)
        Assert.Matches(b & "</a></td>\s*<td>[^<]*</td>\s*<td>30.00 \$</td>\s*<td>1</td>", items)
    End Sub

    <Fact>
    Public Sub TransactionCreatedForAnInvoiceShowsInItsListAndDetailsAndPaysTheInvoice()
        Dim s = Site.Admin()
        Dim invoice = NewInvoice(s, "50")
        Dim confirmation = Site.Unique("T")
        ' A payment of 57.49 on the invoice that NewInvoice made with "50" must settle it, so the
        ' invoice status turns to Payée.
        Dim list = NewTransaction(s, invoice, DateTime.Now.ToString("yyyy-MM-dd HH:mm"), "57.49", confirmation)
        ' A successful create redirects to the transaction list.
        Assert.EndsWith("/Accounting/Indextransaction", s.LastUrl)
        ' The transaction id is the first cell of the row that holds the unique confirmation.
        Dim id = Regex.Match(list, "<tr><td>(\d+)</td>(?:(?!</tr>).)*" & confirmation, RegexOptions.Singleline).Groups(1).Value
        Dim page = s.GetPage("Accounting/DetailsTransaction/" & id)
        Assert.Contains(confirmation, page)
        Assert.Contains("<td>57.49 $</td>", page)
        Assert.Contains("<td>Chèque</td>", page)
        Assert.Contains("Invoice/Details/" & invoice, page)
        Assert.Equal("Payée", Cell(s.GetPage("Invoice/Details/" & invoice), "status"))
    End Sub

    <Fact>
    Public Sub ListTransactionsShowsThePaymentsOfTheChosenDayOnly()
        Dim s = Site.Admin()
        Dim invoice = NewInvoice(s, "20")
        Dim past = Site.Unique("T"), today = Site.Unique("T")
        ' One payment on a fixed past day and one dated now, each with its own confirmation, so
        ' the day filter can tell them apart.
        NewTransaction(s, invoice, "2021-03-04 10:00", "5", past)
        NewTransaction(s, invoice, DateTime.Now.ToString("yyyy-MM-dd HH:mm"), "6", today)
        ' The dayd field picks the day, and the form echoes it back.
        Dim page = s.Post("Report/ListTransactions", "dayd", "2021-03-04")
        Assert.Contains(past, page)
        Assert.DoesNotContain(today, page)
        Assert.Contains("name=""dayd"" value=""2021-03-04""", page)
        ' The next day does not list the past payment, so the filter keeps one day only, not every
        ' day from the chosen one on.
        Assert.DoesNotContain(past, s.Post("Report/ListTransactions", "dayd", "2021-03-05"))
        ' Without a posted day the report uses today's date and shows it in the dayd field.
        page = s.GetPage("Report/ListTransactions")
        Assert.Contains(today, page)
        Assert.DoesNotContain(past, page)
        Assert.Contains("name=""dayd"" value=""" & DateTime.Now.ToString("yyyy-MM-dd") & """", page)
    End Sub

    <Fact>
    Public Sub AnEmptyRequiredFieldIsNamedAndTheTypedValuesStay()
        Dim s = Site.Admin()
        s.GetPage("Accounting/Create")
        ' No ACCOUNTING_CODE is posted, so the page must name that field and keep the typed
        ' description.
        Dim page = s.Post("Accounting/Create", "ACCOUNTING_DESCRIPTION", "sans code", "ACCOUNTING_ACTIVE", "on")
        Assert.Contains("<li class=""error_column"">ACCOUNTING_CODE</li>", page)
        Assert.Contains(">sans code</textarea>", page)
        ' An empty date on a transaction must be named too, with the confirmation and the chosen
        ' method kept in the form.
        page = NewTransaction(s, "1", "", "12", "sans date")
        Assert.Contains("<li class=""error_column"">TRANSACTION_DATE</li>", page)
        Assert.Contains("name=""TRANSACTION_CONFIRMATION"" value=""sans date""", page)
        Assert.Contains("<option value=""2"" selected=""selected"">Chèque</option>", page)
    End Sub

    <Fact>
    Public Sub ReportIndexLeadsToEveryReport()
        Dim s = Site.Admin()
        Dim index = s.GetPage("Report/Index")
        For Each r In {"Sales", "ListTransactions", "ClientTransactions", "ItemSales"}
            ' Each report link is matched with its closing quote, so Report/Sales cannot match
            ' inside a longer path.
            Assert.Contains("Report/" & r & """", index)
            ' Every report page has the link back to the reports.
            Assert.Contains("Retour aux rapports", s.GetPage("Report/" & r))
        Next
    End Sub

    <Fact>
    Public Sub ASignedOutVisitGoesToTheSignIn()
        For Each path In {"Accounting/Index", "Accounting/IndexTransaction", "Accounting/CreateSite", "Report/ListTransactions", "Report/Sales", "Invoice/Details/1"}
            ' A fresh Site is made for each path and never signed in.
            Dim s As New Site()
            Assert.Contains("name=""username""", s.GetPage(path))
            ' The sign-in form must come up at the base URL, so each protected page redirected to
            ' the root.
            Assert.Equal(Site.BaseUrl, s.LastUrl)
        Next
    End Sub
End Class
