Imports System.Text.RegularExpressions
Imports Xunit

' Makes the data of the item and schedule tests through the site's own screens and POSTs.
Friend Module Shop
    ''' <summary>The id in the value="…" of the option or checkbox whose label starts with this code.</summary>
    Function IdOf(page As String, code As String) As String
        ' The code is escaped so its characters match literally. The lookahead then requires
        ' whitespace, "<" or a comma, so code I12 does not match the label of I123.
        Dim m = Regex.Match(page, "value=""(\d+)""[^>]*>\s*" & Regex.Escape(code) & "(?=[\s<,])")
        ' Fails here, naming the code, rather than handing an empty id to later steps.
        Assert.True(m.Success, "no id for " & code)
        Return m.Groups(1).Value
    End Function

    ''' <summary>The first number after the code in the page (e.g. Details/12 on the row of the code).</summary>
    Function IdAfter(page As String, code As String, pattern As String) As String
        ' Matches the code, a tag opening right after it, then the fewest characters up to the
        ' first hit of pattern, across line breaks through Singleline. The pattern must hold one
        ' capture group. For "I7</td>…Item/Details/31" with Item/Details/(\d+), the result is 31.
        Dim m = Regex.Match(page, Regex.Escape(code) & "<.*?" & pattern, RegexOptions.Singleline)
        Assert.True(m.Success, "no row for " & code)
        Return m.Groups(1).Value
    End Function

    Function NewZone(s As Site, code As String) As String
        ' The new zone's id is read from the zone choices of the item form.
        s.Post("Course/CreateZone", "ZONE_CODE", code, "ZONE_DESCRIPTION", "zone " & code, "ZONE_ACTIVE", "on")
        Return IdOf(s.GetPage("Item/Create"), code)
    End Function

    ''' <summary>A session and an account; returns {SESSION_ID, ACCOUNTING_ID}.</summary>
    Function NewSessionAndAccount(s As Site) As String()
        ' Unique codes let both ids be found by label even when earlier runs left other sessions
        ' and accounts.
        Dim ses = Site.Unique("S"), acc = Site.Unique("A")
        s.Post("Course/CreateSession", "SESSION_CODE", ses, "SESSION_DESCRIPTION", "session " & ses,
               "SESSION_START", "2020-01-01", "SESSION_END", "2030-12-31", "SESSION_ACTIVE", "on")
        s.GetPage("Accounting/Create")
        s.Post("Accounting/Create", "ACCOUNTING_CODE", acc, "ACCOUNTING_DESCRIPTION", "compte " & acc, "ACCOUNTING_ACTIVE", "on")
        Dim form = s.GetPage("Item/Create")
        ' Element 0 is the session id and element 1 the account id, the order NewItem and
        ' NewCourse read as ref(0) and ref(1).
        Return {IdOf(form, ses), IdOf(form, acc)}
    End Function

    ''' <summary>Creates an item through Item/Create and returns its id, read on Item/Index.</summary>
    Function NewItem(s As Site, code As String, price As String, courseCount As String, ref As String(), ParamArray zones As String()) As String
        ' Fields are name/value pairs flattened into one list. The validity period and point price
        ' are fixed at 0.
        Dim fields As New List(Of String) From {"ITEM_CODE", code, "ITEM_DESCRIPTION", "article " & code, "ITEM_PRICE", price,
            "ITEM_ACTIVE", "on", "ITEM_COURSE_COUNT", courseCount, "SESSION_ID", ref(0), "ACCOUNTING_ID", ref(1),
            "ITEM_VALIDITY_PERIOD", "0", "ITEM_POINT", "0"}
        ' Each zone adds its own ZONE_ID pair, so several zones post the same field name
        ' repeatedly. With no zones, the item gets none.
        For Each z In zones
            fields.Add("ZONE_ID") : fields.Add(z)
        Next
        s.GetPage("Item/Create")
        s.Post("Item/Create", fields.ToArray())
        ' The id comes from the first Item/Details link after the code in the index. Items tied to
        ' a course are not listed there, so this cannot find them.
        Return IdAfter(s.GetPage("Item/Index"), code, "Item/Details/(\d+)")
    End Function

    Function NewVenue(s As Site, code As String) As String
        s.Post("Course/CreateVenue", "VENUE_CODE", code, "VENUE_DESCRIPTION", "lieu " & code, "VENUE_ADDRESS", "1 rue " & code,
               "VENUE_URL", "http://lieu.example/", "VENUE_ACTIVE", "on")
        ' The venue's id is read from the venue choices of the course form.
        Return IdOf(s.GetPage("Course/Create"), code)
    End Function

    ''' <summary>Creates a course through Course/Create (Monday 18:00 to 19:30) and returns its id, read on Schedule/Index.
    ''' extra: more fields, e.g. COURSE_IS_ITEM and the iteminfo_* of its sale item.</summary>
    Function NewCourse(s As Site, code As String, sessionId As String, zoneId As String, venueId As String, start As String, ParamArray extra As String()) As String
        Dim fields As New List(Of String) From {"COURSE_CODE", code, "COURSE_DESCRIPTION", "cours " & code, "SESSION_ID", sessionId,
            "ZONE_ID", zoneId, "VENUE_ID", venueId, "COURSE_D_O_W", "0", "COURSE_START_HOUR", "18:00:00", "COURSE_END_HOUR", "19:30:00",
            "COURSE_DATE_START", start, "COURSE_SESSION_COUNT", "2", "COURSE_POINT", "0", "COURSE_MAX_INSCRIPTION", "10",
            "COURSE_ACTIVE", "1", "COURSE_IS_MULTIPASS", "false", "COURSE_IS_LATE_PENALTY", "false"}
        ' Added only when extra lacks COURSE_IS_ITEM, so that field is never posted twice. The
        ' extra pairs are added after the defaults.
        If Not extra.Contains("COURSE_IS_ITEM") Then fields.AddRange({"COURSE_IS_ITEM", "false"})
        fields.AddRange(extra)
        s.GetPage("Course/Create")
        s.Post("Course/Create", fields.ToArray())
        ' The id comes from the Course/Infos link after the code on the schedule index.
        Return IdAfter(s.GetPage("Schedule/Index"), code, "Course/Infos/(\d+)")
    End Function

    ''' <summary>Creates a client through Client/Create and returns its id, read in the client chooser of Schedule/Admin.</summary>
    Function NewClient(s As Site, lastName As String) As String
        s.GetPage("Client/Create")
        s.Post("Client/Create", "CLIENT_FIRST_NAME", "Jeanne", "CLIENT_LAST_NAME", lastName, "CLIENT_USER_NAME", lastName,
               "CLIENT_USER_PASSWORD", "pw", "CLIENT_EMAIL", lastName & "@mail.example", "CLIENT_TYPE", "1")
        ' The unique last name labels the option that IdOf looks for.
        Return IdOf(s.GetPage("Schedule/Admin"), lastName)
    End Function
End Module

Public Class ItemTests
    <Fact>
    Public Sub CreatedItemShowsItsTwoZonesInDetails()
        Dim s = Site.Admin()
        Dim ref = NewSessionAndAccount(s)
        Dim z1 = Site.Unique("ZA"), z2 = Site.Unique("ZB"), code = Site.Unique("I")
        ' The two zone ids become two ZONE_ID pairs in the post.
        Dim id = NewItem(s, code, "12.50", "0", ref, NewZone(s, z1), NewZone(s, z2))
        Dim details = s.GetPage("Item/Details/" & id)
        Assert.Contains(code, details)
        Assert.Contains("12.50", details)
        ' Everything from the Zones heading on, so the zone codes must appear in the zone list
        ' rather than elsewhere.
        Dim zones = details.Substring(details.IndexOf("<h3>Zones</h3>"))
        Assert.Contains(z1, zones)
        Assert.Contains(z2, zones)
    End Sub

    <Fact>
    Public Sub MissingRequiredFieldsAreNamedAndTheFormKeepsWhatWasTyped()
        Dim s = Site.Admin()
        s.GetPage("Item/Create")
        ' The post leaves out the code, session and account, and each is expected among the
        ' error_column items. The typed description must come back in its textarea.
        Dim page = s.Post("Item/Create", "ITEM_DESCRIPTION", "sans code", "ITEM_PRICE", "3", "ITEM_COURSE_COUNT", "0")
        Assert.Contains("Certains champs obligatoires", page)
        Assert.Contains("<li class=""error_column"">ITEM_CODE</li>", page)
        Assert.Contains("<li class=""error_column"">SESSION_ID</li>", page)
        Assert.Contains("<li class=""error_column"">ACCOUNTING_ID</li>", page)
        Assert.Contains(">sans code</textarea>", page)
    End Sub

    <Fact>
    Public Sub ItemOfACourseIsSoldAsSeanceItemButNotListedInIndex()
        Dim s = Site.Admin()
        Dim ref = NewSessionAndAccount(s)
        Dim courseId = NewCourse(s, Site.Unique("C"), ref(0), NewZone(s, Site.Unique("Z")), NewVenue(s, Site.Unique("V")), "2030-01-07")
        Dim plain = Site.Unique("I"), ofCourse = Site.Unique("I")
        NewItem(s, plain, "4", "0", ref)
        s.GetPage("Item/Create")
        ' COURSE_ID ties this item to the course, which keeps it out of Item/Index and shows it
        ' among the sale screen's seance items.
        s.Post("Item/Create", "ITEM_CODE", ofCourse, "ITEM_DESCRIPTION", "d", "ITEM_PRICE", "4", "ITEM_COURSE_COUNT", "0",
               "SESSION_ID", ref(0), "ACCOUNTING_ID", ref(1), "COURSE_ID", courseId)
        Dim index = s.GetPage("Item/Index")
        Assert.Contains(plain, index)
        Assert.DoesNotContain(ofCourse, index)
        Dim sale = s.GetPage("Item/ItemSale")
        ' Everything from the seance-items heading on. The plain item is expected only before it.
        Dim seanceItems = sale.Substring(sale.IndexOf("Articles de séance"))
        Assert.Contains(ofCourse, seanceItems)
        Assert.DoesNotContain(plain, seanceItems)
        Assert.Contains(plain, sale)
    End Sub
End Class
