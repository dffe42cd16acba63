Imports Xunit

Public Class ScheduleTests
    ''' <summary>
    ''' Cuts the page from the cart heading to its end so that assertions see only the cart. On a
    ''' page without that heading, IndexOf returns -1 and Substring throws.
    ''' </summary>
    Private Shared Function Cart(page As String) As String
        Return page.Substring(page.IndexOf("<h3>Panier</h3>"))
    End Function

    ''' <summary>
    ''' Gives the local date in the format the course form takes. It is used to schedule a course on
    ''' the day the test runs, so the scanner lists it.
    ''' </summary>
    Private Shared Function Today() As String
        Return DateTime.Now.ToString("yyyy-MM-dd")
    End Function

    <Fact>
    Public Sub StaffFillsAClientsCartWithAnItemAndAnItemOfTwoCourses()
        Dim s = Site.Admin()
        Dim ref = NewSessionAndAccount(s)
        Dim zone = NewZone(s, Site.Unique("Z")), elsewhere = NewZone(s, Site.Unique("Z"))
        Dim venueCode = Site.Unique("V"), venue = NewVenue(s, venueCode)
        Dim c1 = Site.Unique("C"), c2 = Site.Unique("C"), c3 = Site.Unique("C")
        Dim id1 = NewCourse(s, c1, ref(0), zone, venue, "2030-01-07")
        Dim id2 = NewCourse(s, c2, ref(0), zone, venue, "2030-01-07")
        NewCourse(s, c3, ref(0), elsewhere, venue, "2030-01-07")
        Dim plain = Site.Unique("I"), pass = Site.Unique("I")
        Dim plainId = NewItem(s, plain, "10", "0", ref)
        Dim passId = NewItem(s, pass, "20", "2", ref, zone)
        Dim last = Site.Unique("N"), client = NewClient(s, last)

        ' Selecting a client in a signed-in session shows their name and number. The fresh, not
        ' signed-in Site on the next line gets no such name back for the same client.
        Assert.Contains("Jeanne " & last & " (n° " & client & ")", s.Post("Schedule/SelectClient", "Client", client))
        Assert.DoesNotContain("Jeanne " & last, New Site().Post("Schedule/SelectClient", "Client", client))
        ' The plain item goes straight into the cart, while the zoned item first opens a course
        ' choice; CancelItem drops that pending choice.
        Assert.Contains(plain, Cart(s.GetPage("Item/ItemSelect/" & plainId)))
        Assert.Contains("Choix des cours", s.GetPage("Item/ItemSelect/" & passId))
        Assert.DoesNotContain("Choix des cours", s.GetPage("Item/CancelItem"))
        Dim page = s.GetPage("Item/ItemSelect/" & passId)
        ' The course choice sits between its heading and the cart heading. Only courses of the
        ' item's zone appear there, so c3, placed in the other zone, must not.
        Dim choice = page.Substring(page.IndexOf("Choix des cours"), page.IndexOf("<h3>Panier</h3>") - page.IndexOf("Choix des cours"))
        Assert.Contains(c1, choice)
        Assert.Contains(c2, choice)
        Assert.DoesNotContain(c3, choice)

        ' Both ticked courses are sent under the same field name, which Post allows because it
        ' keeps every pair in order.
        Dim cartText = Cart(s.Post("Schedule/SetCart", "Course_id_select", id1, "Course_id_select", id2))
        Assert.Contains(plain, cartText)
        Assert.Contains(pass, cartText)
        Assert.Contains("Cours:<br /> " & c1, cartText)
        Assert.Contains("Cours:<br /> " & c2, cartText)
        Assert.Contains("Lieux: " & venueCode, cartText)
        ' Sub-total is 10 + 20 = 30.00. T.P.S. is 5 % of it, giving 1.50. T.V.Q. is 30.00 × 9.975
        ' % = 2.9925, shown as 2.99. The total is 30.00 + 1.50 + 2.99 = 34.49.
        Assert.Contains("Sous-Total: 30.00 $", cartText)
        Assert.Contains("T.P.S.: 1.50 $", cartText)
        Assert.Contains("T.V.Q: 2.99 $", cartText)
        Assert.Contains("Total : 34.49 $", cartText)
        Assert.Contains("Invoice/Create", cartText)

        ' the course form sent with no course ticked, then sent again, keeps the cart
        s.GetPage("Item/ItemSelect/" & passId)
        Assert.Contains(plain, Cart(s.Post("Schedule/SetCart")))
        Assert.Contains(plain, Cart(s.Post("Schedule/SetCart", "Course_id_select", id1)))
    End Sub

    <Fact>
    Public Sub AnItemAddedAfterDeletingAnEarlierOneJoinsTheCart()
        Dim s = Site.Admin()
        Dim ref = NewSessionAndAccount(s)
        Dim a = Site.Unique("I"), b = Site.Unique("I"), c = Site.Unique("I")
        Dim ia = NewItem(s, a, "5", "0", ref), ib = NewItem(s, b, "7", "0", ref), ic = NewItem(s, c, "11", "0", ref)
        s.GetPage("Item/ItemSelect/" & ia)
        s.GetPage("Item/ItemSelect/" & ib)
        ' Removes the cart line numbered 1, which here is item a, the first one selected.
        Assert.DoesNotContain(a, Cart(s.GetPage("Schedule/DeleteItem/1")))
        Dim cartText = Cart(s.GetPage("Item/ItemSelect/" & ic))
        Assert.DoesNotContain(a, cartText)
        Assert.Contains(b, cartText)
        Assert.Contains(c, cartText)
        ' Only b and c remain, so 7 + 11 = 18.00; the deletion did not stop a later item from
        ' being added and counted.
        Assert.Contains("Sous-Total: 18.00 $", cartText)
    End Sub

    <Fact>
    Public Sub CourseFilterNarrowsTheCoursesOfEveryScheduleScreen()
        Dim s = Site.Admin()
        Dim ref = NewSessionAndAccount(s)
        Dim zone = NewZone(s, Site.Unique("Z")), venue = NewVenue(s, Site.Unique("V"))
        Dim kept = Site.Unique("C"), dropped = Site.Unique("C")
        NewCourse(s, kept, ref(0), zone, venue, "2030-01-07")
        NewCourse(s, dropped, ref(0), zone, venue, "2030-01-07")
        ' The filter is stored in the session. redirectto picks the screen shown afterwards, here
        ' the staff page with the client field.
        Dim admin = s.Post("Schedule/SetCourseFilter", "COURSE_CODE", kept, "COURSE_DESCRIPTION", "", "redirectto", "Schedule-Admin")
        Assert.Contains("name=""Client""", admin)
        ' The same session filter must narrow the page the post returned and the three other
        ' schedule screens fetched after it.
        For Each page In {admin, s.GetPage("Schedule/Index"), s.GetPage("Schedule/IndexApi"), s.GetPage("Schedule/IndexDemo")}
            Assert.Contains(kept, page)
            Assert.DoesNotContain(dropped, page)
        Next
    End Sub

    <Fact>
    Public Sub ClientFilterNarrowsTheClientChooser()
        Dim s = Site.Admin()
        Dim kept = Site.Unique("N"), dropped = Site.Unique("N")
        NewClient(s, kept)
        NewClient(s, dropped)
        ' Filtering by last name with an empty first name must keep only the matching client in
        ' the chooser.
        Dim page = s.Post("Schedule/SetClientFilter", "CLIENT_LAST_NAME", kept, "CLIENT_FIRST_NAME", "")
        Assert.Contains(kept, page)
        Assert.DoesNotContain(dropped, page)
    End Sub

    <Fact>
    Public Sub ScannerShowsTodaysSeancesAndTheClientOfANumber()
        Dim s = Site.Admin()
        Dim ref = NewSessionAndAccount(s)
        Dim code = Site.Unique("C")
        NewCourse(s, code, ref(0), NewZone(s, Site.Unique("Z")), NewVenue(s, Site.Unique("V")), Today())
        Dim last = Site.Unique("N"), client = NewClient(s, last)
        Assert.Contains(code, s.GetPage("Schedule/Scanner"))
        ' A known client number shows that client; 0 matches no client and yields the not-found
        ' message.
        Assert.Contains("Jeanne " & last, s.Post("Schedule/Scanner", "CLIENT_ID", client))
        Assert.Contains("Aucun client ne porte ce numéro.", s.Post("Schedule/Scanner", "CLIENT_ID", "0"))
    End Sub

    <Fact>
    Public Sub ASeanceOfACourseSoldAsItemGoesToTheCart()
        Dim s = Site.Admin()
        Dim ref = NewSessionAndAccount(s)
        Dim code = Site.Unique("C")
        ' The extra form fields make the course also sold on its own, at price 8, with a sale
        ' window that covers today.
        NewCourse(s, code, ref(0), NewZone(s, Site.Unique("Z")), NewVenue(s, Site.Unique("V")), Today(),
                  "COURSE_IS_ITEM", "on", "iteminfo_ACCOUNTING_ID", ref(1), "iteminfo_ITEM_PRICE", "8",
                  "iteminfo_ITEM_SALE_START", "2020-01-01", "iteminfo_ITEM_SALE_END", "2030-12-31")
        ' The seance id is taken from the scanner page, by the Schedule_id pattern found after the
        ' course code.
        Dim seance = IdAfter(s.GetPage("Schedule/Scanner"), code, "Schedule_id=(\d+)")
        Dim index = s.GetPage("Schedule/Index")
        ' The course must appear in the section between the à-la-carte seances heading and the
        ' items-to-buy heading, not just anywhere on the page.
        Assert.Contains(code, index.Substring(index.IndexOf("Séances à la carte"), index.IndexOf("Articles à acheter") - index.IndexOf("Séances à la carte")))
        Dim cartText = Cart(s.GetPage("Item/ItemSelectSeance/" & seance))
        Assert.Contains(code, cartText)
        Assert.Contains("Séance du", cartText)
        ' The seance is charged the item price given to its course, 8.
        Assert.Contains("Sous-Total: 8.00 $", cartText)
    End Sub

    <Fact>
    Public Sub CancelSchedulePageNamesTheSeance()
        ' The seance number comes only from the query string and must be echoed in the page.
        Assert.Contains("Séance n° 77", Site.Admin().GetPage("Schedule/CancelSchedule?Schedule_id=77&status_id=2"))
    End Sub
End Class
