Imports System.Text.RegularExpressions
Imports Xunit

Public Class CourseTests
    ''' <summary>The value of the option showing this text in a select of the page.</summary>
    Private Shared Function OptionValue(page As String, text As String) As String
        ' The text is escaped so codes holding regex characters match literally; when no option
        ' shows the text, an empty string comes back.
        Return Regex.Match(page, "<option value=""(\d+)""[^>]*>" & Regex.Escape(text) & "</option>").Groups(1).Value
    End Function

    ''' <summary>A site, two categories, a session, an account and a zone made through their screens; returns the
    ''' course form fields that point at them (both categories chosen), the categories' codes in cats.</summary>
    Private Shared Function References(admin As Site, ByRef cats As String()) As List(Of String)
        Dim siteCode As String = Site.Unique("sit"), session As String = Site.Unique("ses")
        Dim account As String = Site.Unique("acc"), zone As String = Site.Unique("zon")
        ' Two categories let the course be posted with CATEGORY_ID twice.
        cats = {Site.Unique("ca"), Site.Unique("cb")}
        admin.GetPage("Accounting/CreateSite")
        admin.Post("Accounting/CreateSite", "SITE_CODE", siteCode, "SITE_ACTIVE", "on")
        ' The new site's id is read from the site select of the category form.
        Dim siteId As String = OptionValue(admin.GetPage("Course/CreateCategory"), siteCode)
        For Each c As String In cats
            admin.GetPage("Course/CreateCategory")
            admin.Post("Course/CreateCategory", "CATEGORY_CODE", c, "SITE_ID", siteId, "CATEGORY_ACTIVE", "on")
        Next
        admin.GetPage("Course/CreateSession")
        ' The session runs from 2027-01-01 to 2027-06-30, which holds the course's three weeks
        ' starting 2027-01-04.
        admin.Post("Course/CreateSession", "SESSION_CODE", session, "SESSION_DESCRIPTION", "session", "SESSION_START", "2027-01-01",
                   "SESSION_END", "2027-06-30", "SESSION_ACTIVE", "on")
        admin.GetPage("Accounting/Create")
        admin.Post("Accounting/Create", "ACCOUNTING_CODE", account, "ACCOUNTING_ACTIVE", "on")
        admin.GetPage("Course/CreateZone")
        admin.Post("Course/CreateZone", "ZONE_CODE", zone, "ZONE_ACTIVE", "on")
        ' The session, zone, category and account ids are read from the select options of the
        ' course form.
        Dim form As String = admin.GetPage("Course/Create")
        ' CATEGORY_ID is listed twice so both categories are posted; EMPLOYEE_ID is the text NULL,
        ' and the venue id comes from NewVenue.
        Return New List(Of String) From {"SESSION_ID", OptionValue(form, session), "SITE_ID", siteId, "ZONE_ID", OptionValue(form, zone),
            "VENUE_ID", NewVenue(admin, Site.Unique("ven")), "EMPLOYEE_ID", "NULL", "CATEGORY_ID", OptionValue(form, cats(0)), "CATEGORY_ID", OptionValue(form, cats(1)),
            "iteminfo_ACCOUNTING_ID", OptionValue(form, account)}
    End Function

    ''' <summary>Posts the course form: 3 weeks from Monday 2027-01-04, 18:30 to 20:00, with the reference fields;
    ''' the given fields replace the default of the same name; returns the page shown.</summary>
    Private Shared Function PostCourse(admin As Site, refs As List(Of String), code As String, ParamArray fields As String()) As String
        ' With 3 sessions from 2027-01-04 the seances fall on 01-04, 01-11 and 01-18, as the first
        ' course test checks.
        Dim all As New List(Of String) From {"COURSE_CODE", code, "COURSE_DESCRIPTION", "cours " & code, "COURSE_DATE_START", "2027-01-04",
            "COURSE_D_O_W", "0", "COURSE_START_HOUR", "18:30", "COURSE_END_HOUR", "20:00", "COURSE_SESSION_COUNT", "3",
            "COURSE_MAX_INSCRIPTION", "10", "COURSE_POINT", "0", "COURSE_ACTIVE", "1", "COURSE_IS_MULTIPASS", "off",
            "COURSE_IS_LATE_PENALTY", "off", "COURSE_IS_ITEM", "off"}
        all.AddRange(refs)
        ' Fields come in name/value pairs: a name already present has the value after it replaced,
        ' and a new name is appended. For a repeated name such as CATEGORY_ID only the first
        ' occurrence is replaced.
        For i As Integer = 0 To fields.Length - 1 Step 2
            Dim at As Integer = all.IndexOf(fields(i))
            If at >= 0 Then all(at + 1) = fields(i + 1) Else all.AddRange({fields(i), fields(i + 1)})
        Next
        admin.GetPage("Course/Create")
        ' The list is flattened into the name/value array that Post takes.
        Return admin.Post("Course/Create", all.ToArray())
    End Function

    Private Shared Function AsItem(price As String) As String()
        ' A course posted as an item gets a price under the iteminfo_ prefix and a sale period
        ' from 2026-12-01 to 2027-01-31.
        Return {"COURSE_IS_ITEM", "on", "iteminfo_ITEM_PRICE", price, "iteminfo_ITEM_SALE_START", "2026-12-01", "iteminfo_ITEM_SALE_END", "2027-01-31"}
    End Function

    ''' <summary>The id of the course with this code in the course list.</summary>
    Private Shared Function CourseId(list As String, code As String) As String
        ' The lazy [\s\S]*? crosses line breaks yet stops at the first details link after the code
        ' cell.
        Return Regex.Match(list, "<td>" & Regex.Escape(code) & "</td>[\s\S]*?Course/Details/(\d+)").Groups(1).Value
    End Function

    <Fact>
    Public Sub CourseOfThreeWeeksIsListedWithWeeklySeancesAndItsCategories()
        Dim admin As Site = Site.Admin()
        Dim cats As String() = Nothing
        Dim code As String = Site.Unique("crs")
        Dim list As String = PostCourse(admin, References(admin, cats), code)
        ' Saving redirects to the course list, which is the page PostCourse returns.
        Assert.EndsWith("/Course", admin.LastUrl)
        Dim id As String = CourseId(list, code)
        Assert.NotEqual("", id)
        ' Once References has made a venue, the course form's venue select offers no (aucun)
        ' entry.
        Assert.DoesNotContain("(aucun)", Regex.Match(admin.GetPage("Course/Create"), "<select name=""VENUE_ID"">.*?</select>").Value)

        Dim details As String = admin.GetPage("Course/Details/" & id)
        For Each day As String In {"2027-01-04", "2027-01-11", "2027-01-18"}
            Assert.Contains("<td>" & day & " 18:30</td><td>" & day & " 20:00</td>", details)
        Next
        ' Three seances give three attendance links.
        Assert.Equal(3, Regex.Matches(details, "Attendance\?Schedule_id=").Count)
        Assert.Contains("<li>" & cats(0) & "</li>", details)
        Assert.Contains("<li>" & cats(1) & "</li>", details)
        ' A course not marked as an item shows no article.
        Assert.Contains("Aucun article.", details)
        ' The seance page lists the 18:30 start three times.
        Assert.Equal(3, Regex.Matches(admin.GetPage("Course/Seance/" & id), "18:30</td>").Count)
    End Sub

    <Fact>
    Public Sub CourseMarkedAsItemGetsItsSaleItemWithThePrice()
        Dim admin As Site = Site.Admin()
        Dim cats As String() = Nothing
        Dim code As String = Site.Unique("itm")
        Dim id As String = CourseId(PostCourse(admin, References(admin, cats), code, AsItem("37.50")), code)

        Dim details As String = admin.GetPage("Course/Details/" & id)
        ' The sale item row shows the course code, its description and the price 37.50.
        Assert.Contains("<td>" & code & "</td><td>cours " & code & "</td><td>37.50 $</td>", details)
        Assert.Contains("2026-12-01 - 2027-01-31", details)
        ' Course/Infos is opened by a new Site that is not signed in, so visitors can see it.
        Dim infos As String = New Site().GetPage("Course/Infos/" & id)
        Assert.Contains("Prix : 37.50 $", infos)
        ' Each of the three seances offers its own link to buy that seance.
        Assert.Equal(3, Regex.Matches(infos, "Item/ItemSelectSeance/\d+").Count)
    End Sub

    <Fact>
    Public Sub ItemCourseWithoutItsPriceOrSentByAClientSavesNothing()
        Dim admin As Site = Site.Admin()
        Dim cats As String() = Nothing
        Dim refs As List(Of String) = References(admin, cats)
        Dim code As String = Site.Unique("nop")
        ' An item course with an empty price must stay on the Nouveau cours form and not reach the
        ' list.
        Dim page As String = PostCourse(admin, refs, code, AsItem(""))
        Assert.Contains("Nouveau cours", page)
        Assert.DoesNotContain("<td>" & code & "</td>", admin.GetPage("Course/Index"))

        Dim user As String = ClientTests.CreateClient(admin, 1)
        Dim byClient As String = Site.Unique("ncl")
        ' The same post made by a signed-in client of type 1 must save nothing either.
        PostCourse(Site.SignedIn(user, "pw" & user), refs, byClient)
        Assert.DoesNotContain("<td>" & byClient & "</td>", admin.GetPage("Course/Index"))
    End Sub

    <Fact>
    Public Sub FilterKeepsOnlyTheMatchingCourses()
        Dim admin As Site = Site.Admin()
        Dim cats As String() = Nothing
        Dim refs As List(Of String) = References(admin, cats)
        Dim prefix As String = Site.Unique("flc")
        PostCourse(admin, refs, prefix & "a")
        PostCourse(admin, refs, prefix & "b")

        Dim list As String = admin.Post("Course/SetCourseFilter", "COURSE_CODE", prefix & "a", "COURSE_DESCRIPTION", "", "EMPLOYEE_NAME", "")
        Assert.Contains("<td>" & prefix & "a</td>", list)
        Assert.DoesNotContain("<td>" & prefix & "b</td>", list)
        Assert.Contains("value=""" & prefix & "a""", list)
        list = admin.Post("Course/SetCourseFilter", "COURSE_CODE", prefix)
        Assert.Contains("<td>" & prefix & "b</td>", list)
    End Sub

    <Fact>
    Public Sub AttendanceOfASeanceListsTheClientInscribedThroughTheCart()
        Dim admin As Site = Site.Admin()
        Dim cats As String() = Nothing
        Dim code As String = Site.Unique("att")
        Dim id As String = CourseId(PostCourse(admin, References(admin, cats), code, AsItem("20")), code)
        ' The seance ids are taken in the order the details page lists them.
        Dim seances As MatchCollection = Regex.Matches(admin.GetPage("Course/Details/" & id), "Attendance\?Schedule_id=(\d+)")
        Dim user As String = ClientTests.CreateClient(admin, 1, "att")
        Dim clientId As String = ClientTests.ClientId(admin, user)

        admin.Post("Schedule/SelectClient", "Client", clientId)
        ' Opening ItemSelectSeance for the second seance, after choosing the client, puts that
        ' seance in the cart that Invoice/Create then saves.
        admin.GetPage("Item/ItemSelectSeance/" & seances(1).Groups(1).Value)
        admin.Post("Invoice/Create")
        Assert.Contains("/Invoice/Details/", admin.LastUrl)

        ' Only the bought seance lists the client; the first seance must not.
        Assert.Contains(user & " Essai", admin.GetPage("Course/Attendance?Schedule_id=" & seances(1).Groups(1).Value))
        Assert.DoesNotContain(user, admin.GetPage("Course/Attendance?Schedule_id=" & seances(0).Groups(1).Value))

        ' the bought seance shows its course on the client's record, welcome screen and schedule
        Dim page As String = admin.GetPage("Client/Details/" & clientId)
        ' Each section check cuts the page between two headings, so the code must appear inside
        ' that section and not just anywhere on the page.
        Assert.Contains("<td>" & code & "</td>", page.Substring(page.IndexOf("Séances inscrites"), page.IndexOf("Articles achetés") - page.IndexOf("Séances inscrites")))
        Dim pupil As Site = Site.SignedIn(user, "pw" & user)
        page = pupil.GetPage("Client/Welcome_client")
        Assert.Contains("<td>" & code & "</td>", page.Substring(page.IndexOf("Mes séances"), page.IndexOf("Cours offerts") - page.IndexOf("Mes séances")))
        page = pupil.GetPage("Schedule/Index")
        Assert.Contains("<td>" & code & "</td>", page.Substring(page.IndexOf("Séances du client"), page.IndexOf("Articles à acheter") - page.IndexOf("Séances du client")))
    End Sub

    <Fact>
    Public Sub CourseDetailsListTheClientInscribedToTheCourseThroughTheCart()
        Dim admin As Site = Site.Admin()
        Dim cats As String() = Nothing
        Dim refs As List(Of String) = References(admin, cats)
        Dim code As String = Site.Unique("ins")
        Dim id As String = CourseId(PostCourse(admin, refs, code), code)
        Dim item As String = Site.Unique("pas")
        admin.GetPage("Item/Create")
        ' The pass reuses the account and session made by References, has COURSE_ID NULL, and is
        ' sold from 2026-01-01 to 2027-12-31.
        admin.Post("Item/Create", "ITEM_CODE", item, "ITEM_DESCRIPTION", "passe", "ITEM_PRICE", "10", "ITEM_ACTIVE", "on",
                   "ACCOUNTING_ID", refs(refs.IndexOf("iteminfo_ACCOUNTING_ID") + 1), "ITEM_UPC_CODE", item, "ITEM_COURSE_COUNT", "1",
                   "SESSION_ID", refs(refs.IndexOf("SESSION_ID") + 1), "ITEM_MULTI", "off", "ITEM_SALE_START", "2026-01-01",
                   "ITEM_SALE_END", "2027-12-31", "SITE_ID", "NULL", "COURSE_ID", "NULL", "ITEM_VALIDITY_PERIOD", "0", "ITEM_PERIOD", "0", "ITEM_POINT", "0")
        Dim itemId As String = Regex.Match(admin.GetPage("Item/Index"), "<td>" & item & "</td>[\s\S]*?Item/Details/(\d+)").Groups(1).Value
        Dim user As String = ClientTests.CreateClient(admin, 1, "ins")

        admin.Post("Schedule/SelectClient", "Client", ClientTests.ClientId(admin, user))
        admin.GetPage("Item/ItemSelect/" & itemId)
        ' The course picked for the pass in the cart is the one whose details must then list the
        ' client.
        admin.Post("Schedule/SetCart", "Course_id_select", id)
        admin.Post("Invoice/Create")
        Assert.Contains("/Invoice/Details/", admin.LastUrl)
        Assert.Contains(user & " Essai", admin.GetPage("Course/Details/" & id))
    End Sub

    <Fact>
    Public Sub UserClientIsRefusedTheCreationScreenAndTeacherIsNot()
        Dim admin As Site = Site.Admin()
        Dim user As String = ClientTests.CreateClient(admin, 1, "usr")
        Dim pupil As Site = Site.SignedIn(user, "pw" & user)
        Dim page As String = pupil.GetPage("Course/Create")
        ' A pupil gets the sign-in form instead of the course form.
        Assert.Contains("name=""password""", page)
        Assert.DoesNotContain("COURSE_START_HOUR", page)

        Dim teacher As String = ClientTests.CreateClient(admin, 2, "tea")
        ' A teacher, type 2, does get the course form.
        Assert.Contains("name=""COURSE_START_HOUR""", Site.SignedIn(teacher, "pw" & teacher).GetPage("Course/Create"))
    End Sub

    <Fact>
    Public Sub MissingRequiredFieldIsNamedAndNothingIsSaved()
        Dim admin As Site = Site.Admin()
        Dim cats As String() = Nothing
        Dim code As String = Site.Unique("mis")
        ' Only the description is blanked, so COURSE_DESCRIPTION is the field the page must name.
        Dim page As String = PostCourse(admin, References(admin, cats), code, "COURSE_DESCRIPTION", "")
        Assert.Contains("<li class=""error_column"">COURSE_DESCRIPTION</li>", page)
        ' The typed code and start hour must be kept in the redisplayed form.
        Assert.Contains("name=""COURSE_CODE"" value=""" & code & """", page)
        Assert.Contains("name=""COURSE_START_HOUR"" value=""18:30""", page)
        Assert.DoesNotContain("<td>" & code & "</td>", admin.GetPage("Course/Index"))
    End Sub
End Class
