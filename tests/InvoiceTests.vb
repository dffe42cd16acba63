Imports System.Text.RegularExpressions
Imports Xunit

' Makes carts and invoices through the site's screens (the Shop module of ItemTests.vb makes the data).
Friend Module Billing
    ''' <summary>Creates a client with this many points through Client/Create; returns its id.</summary>
    Function NewClientWithPoints(s As Site, lastName As String, points As String) As String
        ' The form is opened before the post, as NewClient does. Only the first name and the
        ' CLIENT_POINT field set this client apart from the ones NewClient makes.
        s.GetPage("Client/Create")
        s.Post("Client/Create", "CLIENT_FIRST_NAME", "Paul", "CLIENT_LAST_NAME", lastName, "CLIENT_USER_NAME", lastName,
               "CLIENT_USER_PASSWORD", "pw", "CLIENT_EMAIL", lastName & "@mail.example", "CLIENT_TYPE", "1", "CLIENT_POINT", points)
        ' The unique last name labels the client's option in the chooser of Schedule/Admin, so
        ' IdOf fails the test when the post saved nothing.
        Return IdOf(s.GetPage("Schedule/Admin"), lastName)
    End Function

    ''' <summary>Chooses the client, puts these items (without courses) in the cart, confirms it; returns the invoice id.</summary>
    Function Checkout(s As Site, clientId As String, ParamArray itemIds As String()) As String
        s.Post("Schedule/SelectClient", "Client", clientId)
        ' Each ItemSelect adds one item to the cart of the client chosen just before. No course is
        ' picked for these items, unlike the SetCart step in the first test.
        For Each id In itemIds
            s.GetPage("Item/ItemSelect/" & id)
        Next
        Return Confirm(s)
    End Function

    ''' <summary>
    ''' Posts the cart held in the session and expects the site to end on
    ''' Invoice/Details/&lt;digits&gt;. The captured digits are the new invoice id. Any other URL,
    ''' such as the schedule when no client was chosen, fails the test with that URL in the message.
    ''' </summary>
    Function Confirm(s As Site) As String
        s.Post("Invoice/Create")
        Dim m = Regex.Match(s.LastUrl, "Invoice/Details/(\d+)$")
        Assert.True(m.Success, "no invoice: " & s.LastUrl)
        Return m.Groups(1).Value
    End Function

    ''' <summary>A new client's invoice for one plain item of this price.</summary>
    Function NewInvoice(s As Site, price As String) As String
        ' The item has no course and no zone, so the total is its price plus the two taxes. For
        ' 150 the tests expect 172.46, and for 100 they expect 114.98.
        Dim item = NewItem(s, Site.Unique("I"), price, "0", NewSessionAndAccount(s))
        ' A fresh client under a unique last name keeps this invoice apart from carts and invoices
        ' left by other tests.
        Return Checkout(s, NewClient(s, Site.Unique("N")), item)
    End Function

    ''' <summary>The text of the cell of this class in the invoice's Details page.</summary>
    Function Cell(page As String, name As String) As String
        ' Takes the text between the cell's class attribute and the next tag. When no cell has
        ' that class, the match fails and an empty string comes back, so the Assert.Equal that
        ' follows shows the miss.
        Return Regex.Match(page, "class=""" & name & """>([^<]*)<").Groups(1).Value
    End Function

    ''' <summary>Records a payment on the invoice through Invoice/AddTransactions.</summary>
    Function Pay(s As Site, invoice As String, method As String, amount As String, Optional point As String = "0") As String
        ' Returns the page answered after recording, which callers read for the new status and
        ' totals. The point argument defaults to "0", so a money payment spends no points.
        Return s.Post("Invoice/AddTransactions", "id", invoice, "transaction", method, "amount", amount, "point", point)
    End Function

    Function Transactions(page As String) As String
        ' Cuts the page from the Transactions heading up to the payment form's heading, so
        ' searches see only the recorded rows. If either heading is missing, IndexOf gives -1 and
        ' Substring throws.
        Return page.Substring(page.IndexOf("<h3>Transactions</h3>"), page.IndexOf("<h3>Ajouter un paiement</h3>") - page.IndexOf("<h3>Transactions</h3>"))
    End Function
End Module

Public Class InvoiceTests
    <Fact>
    Public Sub CheckoutOfItemsPriced100And50MakesATaxedNumberedInvoiceAndTheInscriptions()
        Dim s = Site.Admin()
        Dim ref = NewSessionAndAccount(s)
        Dim zone = NewZone(s, Site.Unique("Z"))
        Dim course = Site.Unique("C"), courseId = NewCourse(s, course, ref(0), zone, NewVenue(s, Site.Unique("V")), "2030-01-07")
        Dim pass = Site.Unique("I"), plain = Site.Unique("I")
        ' The pass has a course count of 1 and the course's zone, so a course can be attached to
        ' it. The plain item has neither.
        Dim passId = NewItem(s, pass, "100", "1", ref, zone), plainId = NewItem(s, plain, "50", "0", ref)
        Dim last = Site.Unique("N"), client = NewClient(s, last)
        s.Post("Schedule/SelectClient", "Client", client)
        s.GetPage("Item/ItemSelect/" & passId)
        ' SetCart attaches the chosen course to the pass just put in the cart, which is what later
        ' enrolls the client in that course.
        s.Post("Schedule/SetCart", "Course_id_select", courseId)
        s.GetPage("Item/ItemSelect/" & plainId)

        ' A GET of Invoice/Create only shows the cart for review. Only the POST in Confirm creates
        ' the invoice.
        Dim cart = s.GetPage("Invoice/Create")
        Assert.Contains("Client : Jeanne " & last & " (n° " & client & ")", cart)
        ' 100 + 50 = 150 before tax. 150 × 5% = 7.50, and 150 × 9.975% = 14.9625, shown as 14.96.
        ' So 150 + 7.50 + 14.96 = 172.46.
        Assert.Contains("Total : 172.46 $", cart)
        Dim id = Confirm(s)
        Dim page = s.GetPage("Invoice/Details/" & id)
        Assert.Equal("150.00 $", Cell(page, "subtotal"))
        Assert.Equal("7.50 $", Cell(page, "tax1"))
        Assert.Equal("14.96 $", Cell(page, "tax2"))
        Assert.Equal("172.46 $", Cell(page, "total"))
        Assert.Equal("Non payée", Cell(page, "status"))
        ' The number is expected as today's date in yyMMdd, a dash, then the invoice id.
        Assert.Equal(DateTime.Now.ToString("yyMMdd") & "-" & id, Cell(page, "number"))
        Assert.Contains(course & "<br />", page)
        Assert.Contains(plain, page)

        Dim fiche = s.GetPage("Client/Details/" & client)
        ' The search is limited to the enrolled-courses section, between its heading and the
        ' enrolled-seances heading, so the course code appearing elsewhere on the page would not
        ' pass.
        Dim courses = fiche.Substring(fiche.IndexOf("<h3>Cours inscrits</h3>"), fiche.IndexOf("<h3>Séances inscrites</h3>") - fiche.IndexOf("<h3>Cours inscrits</h3>"))
        Assert.Contains(course, courses)
        Assert.Contains(pass, fiche)
        Assert.Contains(plain, fiche)
        Assert.Contains(DateTime.Now.ToString("yyMMdd") & "-" & id, fiche)
        ' Confirming is expected to empty the cart, so the schedule reports an empty cart.
        Assert.Contains("Le panier est vide.", s.GetPage("Schedule/Admin"))
    End Sub

    <Fact>
    Public Sub CheckoutWithoutAChosenClientGoesBackToTheSchedule()
        Dim s = Site.Admin()
        s.GetPage("Item/ItemSelect/" & NewItem(s, Site.Unique("I"), "5", "0", NewSessionAndAccount(s)))
        ' Both the review page and the confirming post are expected to send the user back to the
        ' schedule when this session has chosen no client, so no invoice is made.
        s.GetPage("Invoice/Create")
        Assert.EndsWith("/Schedule", s.LastUrl)
        s.Post("Invoice/Create")
        Assert.EndsWith("/Schedule", s.LastUrl)
    End Sub

    <Fact>
    Public Sub AnItemWithAPointPriceIsPaidWithPointsOnlyWhenTheClientHasEnough()
        Dim s = Site.Admin()
        Dim ref = NewSessionAndAccount(s)
        Dim code = Site.Unique("C")
        ' The course starts today, so the seance the scanner lists for it is today's. Its 18:00
        ' start comes from NewCourse.
        Dim courseId = NewCourse(s, code, ref(0), NewZone(s, Site.Unique("Z")), NewVenue(s, Site.Unique("V")), DateTime.Now.ToString("yyyy-MM-dd"))
        s.GetPage("Item/Create")
        ' The item is posted by hand because NewItem sets ITEM_POINT to 0 and sends no COURSE_ID.
        ' Here the item is tied to the course and costs 8 points besides its 100 price.
        s.Post("Item/Create", "ITEM_CODE", Site.Unique("P"), "ITEM_DESCRIPTION", "à points", "ITEM_PRICE", "100", "ITEM_ACTIVE", "on",
               "ITEM_COURSE_COUNT", "0", "SESSION_ID", ref(0), "ACCOUNTING_ID", ref(1), "COURSE_ID", courseId, "ITEM_POINT", "8")
        Dim seance = IdAfter(s.GetPage("Schedule/Scanner"), code, "Schedule_id=(\d+)")

        ' With 10 points the 8-point price is covered: the subtotal is 0.00, 8 points are used,
        ' the invoice is paid, and 10 − 8 = 2 remain. With 5 points it is not covered: 100.00 is
        ' charged, no points are used, the invoice stays unpaid, and the client keeps 5.
        For Each c In {New With {.points = "10", .subtotal = "0.00 $", .used = "8", .status = "Payée", .left = "2"},
                       New With {.points = "5", .subtotal = "100.00 $", .used = "0", .status = "Non payée", .left = "5"}}
            Dim client = NewClientWithPoints(s, Site.Unique("N"), c.points)
            s.Post("Schedule/SelectClient", "Client", client)
            ' ItemSelectSeance puts the course's item in the cart for that seance, which is why
            ' the details show today's date at 18:00.
            s.GetPage("Item/ItemSelectSeance/" & seance)
            Dim page = s.GetPage("Invoice/Details/" & Confirm(s))
            Assert.Equal(c.subtotal, Cell(page, "subtotal"))
            Assert.Equal(c.used, Cell(page, "points"))
            Assert.Equal(c.status, Cell(page, "status"))
            Assert.Contains(DateTime.Now.ToString("yyyy-MM-dd") & " 18:00<br />", page)
            Assert.Contains("<tr><th>Points</th><td>" & c.left & "</td></tr>", s.GetPage("Client/Details/" & client))
        Next
    End Sub

    <Fact>
    Public Sub APartialPaymentMakesTheInvoicePartiallyPaidAndTheRestMakesItPaid()
        Dim s = Site.Admin()
        Dim id = NewInvoice(s, "150")
        ' Pays 100 of the 172.46 total, so 72.46 is still owed and the status is partial.
        Dim page = Pay(s, id, "4", "100")
        Assert.Equal("Partiellement payée", Cell(page, "status"))
        Assert.Contains("<td>100.00 $</td>", Transactions(page))
        ' 100 + 72.46 = 172.46 settles the invoice. The list is expected to label method 5 as
        ' Crédit client, and payments leave the total unchanged.
        page = Pay(s, id, "5", "72.46")
        Assert.Equal("Payée", Cell(page, "status"))
        Assert.Contains("Crédit client", Transactions(page))
        Assert.Equal("172.46 $", Cell(page, "total"))
    End Sub

    <Fact>
    Public Sub PointsAndDiscountTransactionsLowerTheTaxedBaseAndTheTotal()
        Dim s = Site.Admin()
        Dim id = NewInvoice(s, "150")
        ' Method 6 with 50 and 500 points lowers the taxed base from 150 to 100. That gives 5% =
        ' 5.00 and 9.975% = 9.975, shown as 9.98, so the total is 100 + 5.00 + 9.98 = 114.98,
        ' still unpaid.
        Dim page = Pay(s, id, "6", "50", "500")
        Assert.Contains("500 Points", Transactions(page))
        Assert.Equal("5.00 $", Cell(page, "tax1"))
        Assert.Equal("9.98 $", Cell(page, "tax2"))
        Assert.Equal("114.98 $", Cell(page, "total"))
        Assert.Equal("Non payée", Cell(page, "status"))
        ' A transaction of 50 with method 10 recorded from the accounting screen lowers the base
        ' again, from 100 to 50.
        s.GetPage("Accounting/CreateTransaction")
        s.Post("Accounting/CreateTransaction", "INVOICE_ID", id, "TRANSACTION_DATE", DateTime.Now.ToString("yyyy-MM-dd HH:mm"),
               "TRANSACTION_AMOUNT", "50", "TRANSACTION_PAYMENT_METHOD", "10", "TRANSACTION_PAYMENT_STATUS", "1")
        page = s.GetPage("Invoice/Details/" & id)
        ' 50 × 5% = 2.50 and 50 × 9.975% = 4.9875, shown as 4.99, so 50 + 2.50 + 4.99 = 57.49.
        ' Paying exactly that amount makes the invoice paid.
        Assert.Equal("2.50 $", Cell(page, "tax1"))
        Assert.Equal("4.99 $", Cell(page, "tax2"))
        Assert.Equal("57.49 $", Cell(page, "total"))
        Assert.Equal("Payée", Cell(Pay(s, id, "4", "57.49"), "status"))
    End Sub

    <Fact>
    Public Sub PayPalNoticeRecordsAConfirmedCardPaymentWhenCompletedAndAnUnconfirmedOneOtherwise()
        Dim s = Site.Admin()
        ' The total is 114.98. After the 10 paid by method 5 next, 104.98 is owed.
        Dim id = NewInvoice(s, "100")
        Pay(s, id, "5", "10")
        Dim auth1 = Site.Unique("A"), auth2 = Site.Unique("B")
        ' A new Site with no sign-in stands in for the payment service's notice, which the API is
        ' expected to accept without a session.
        Dim paypal As New Site()
        Assert.Contains("Avis de paiement PayPal reçu.", paypal.Post("API/CheckPayment", "custom", id, "auth_id", auth1, "mc_gross", "50.00", "payment_status", "Pending"))
        Dim rows = Transactions(s.GetPage("Invoice/Details/" & id))
        ' A Pending notice is recorded as a 50.00 PayPal row under its auth id, awaiting
        ' confirmation, and does not pay the invoice.
        Assert.Matches("<td>PayPal</td>\s*<td>50.00 \$</td>\s*<td>" & auth1 & "</td>\s*<td>En attente de confirmation</td>", rows)

        ' A Completed notice for the same auth id is expected to update the pending row rather
        ' than add one, which the single match below checks.
        paypal.Post("API/CheckPayment", "custom", id, "auth_id", auth1, "mc_gross", "50.00", "payment_status", "Completed")
        ' 10 + 50.00 + 54.98 = 114.98, the whole total, so the confirmed rows make the invoice
        ' paid.
        paypal.Post("API/CheckPayment", "custom", id, "auth_id", auth2, "mc_gross", "54.98", "payment_status", "Completed")
        Dim page = s.GetPage("Invoice/Details/" & id)
        rows = Transactions(page)
        Assert.Single(Regex.Matches(rows, auth1))
        Assert.Matches("<td>" & auth1 & "</td>\s*<td>Confirmée</td>", rows)
        Assert.Matches("<td>54.98 \$</td>\s*<td>" & auth2 & "</td>\s*<td>Confirmée</td>", rows)
        Assert.Equal("Payée", Cell(page, "status"))
    End Sub

    <Fact>
    Public Sub PayPalNoticeForAnUnknownInvoiceMailsTheAdministrator()
        Const subject As String = "Subject: =?utf-8?Q?Probl=C3=A8me=20de=20confirmation=20paypal=20:=20?="
        ' Counts the matching subjects already in the mail log, so mails from earlier runs cannot
        ' satisfy the check.
        Dim before = Regex.Matches(Site.MailText(), Regex.Escape(subject)).Count
        Assert.Contains("Avis de paiement PayPal reçu.", New Site().Post("API/CheckPayment", "custom", "999999999", "auth_id", Site.Unique("A"),
                                                                        "mc_gross", "1.00", "payment_status", "Completed"))
        Dim after = before
        ' The mail may arrive after the response, so the log is polled up to 20 times, 250 ms
        ' apart (about five seconds), stopping at the first new match.
        For i = 1 To 20
            after = Regex.Matches(Site.MailText(), Regex.Escape(subject)).Count
            If after > before Then Exit For
            Threading.Thread.Sleep(250)
        Next
        Assert.True(after > before, "no mail to the administrator")
        ' Each line of the mail log is wrapped as b'…', so the recipient line's closing quote, a
        ' line feed and the next line's opening b' sit between the recipient and the subject.
        Assert.Contains("To: admin@company.example'" & vbLf & "b'" & subject, Site.MailText())
    End Sub
End Class
