Imports System.Text.RegularExpressions
Imports Xunit

Public Class ReferenceTableTests
    ''' <summary>Opens Course/CreateX, posts these fields to it, then opens Course/IndexX; returns that list.</summary>
    Private Shared Function CreateAndList(admin As Site, kind As String, ParamArray fields As String()) As String
        ' Opens the form before posting it, then returns the index of the same kind so the caller
        ' can look up the new row.
        admin.GetPage("Course/Create" & kind)
        admin.Post("Course/Create" & kind, fields)
        Return admin.GetPage("Course/Index" & kind)
    End Function

    ''' <summary>Finds the row of this code in the list of its kind and opens its Details page.</summary>
    Private Shared Function Details(admin As Site, kind As String, list As String, code As String) As String
        ' Takes the first Details link of this kind after the cell holding exactly the code. An
        ' empty id means the row is not listed.
        Dim id As String = Regex.Match(list, "<td>" & code & "</td>[\s\S]*?Details" & kind & "/(\d+)").Groups(1).Value
        Assert.NotEqual("", id)
        Return admin.GetPage("Course/Details" & kind & "/" & id)
    End Function

    <Fact>
    Public Sub SessionIsCreatedListedAndDetailed()
        Dim admin As Site = Site.Admin()
        Dim code As String = Site.Unique("S")
        ' SESSION_ACTIVE is posted as on, then off, the pair a checked box with a hidden fallback
        ' sends. The details are expected to read oui, so the on value is the one kept.
        Dim list As String = CreateAndList(admin, "Session", "SESSION_CODE", code, "SESSION_DESCRIPTION", "hiver " & code,
                                           "SESSION_START", "2027-01-10", "SESSION_END", "2027-04-30", "SESSION_ACTIVE", "on", "SESSION_ACTIVE", "off")
        Dim page As String = Details(admin, "Session", list, code)
        Assert.Contains("hiver " & code, page)
        Assert.Contains("<td>2027-01-10</td>", page)
        Assert.Contains("<td>2027-04-30</td>", page)
        Assert.Contains("<td>Active</td><td>oui</td>", page)
    End Sub

    <Fact>
    Public Sub ZoneIsCreatedListedAndDetailedAndAnUncheckedActiveSavesItInactive()
        Dim admin As Site = Site.Admin()
        Dim code As String = Site.Unique("zon")
        Dim off As String = Site.Unique("zof")
        ' The first zone gets both values, as in the session test. The second is posted with only
        ' off.
        CreateAndList(admin, "Zone", "ZONE_CODE", code, "ZONE_DESCRIPTION", "nord " & code, "ZONE_ACTIVE", "on", "ZONE_ACTIVE", "off")
        ' A zone with only off and no description is expected to be listed with an empty
        ' description cell and non.
        Dim list As String = CreateAndList(admin, "Zone", "ZONE_CODE", off, "ZONE_ACTIVE", "off")
        Assert.Contains("nord " & code, Details(admin, "Zone", list, code))
        Assert.Matches("<td>" & off & "</td><td></td>\s*<td>non</td>", list)
    End Sub

    <Fact>
    Public Sub VenueIsCreatedListedAndDetailed()
        Dim admin As Site = Site.Admin()
        Dim code As String = Site.Unique("ven")
        Dim list As String = CreateAndList(admin, "Venue", "VENUE_CODE", code, "VENUE_DESCRIPTION", "gymnase", "VENUE_ADDRESS", "1 rue " & code,
                                           "VENUE_URL", "http://lieu.example/" & code, "VENUE_ACTIVE", "on", "VENUE_ACTIVE", "off")
        Dim page As String = Details(admin, "Venue", list, code)
        Assert.Contains("1 rue " & code, page)
        Assert.Contains("http://lieu.example/" & code, page)
    End Sub

    <Fact>
    Public Sub CategoryIsCreatedOnItsSiteListedAndDetailed()
        Dim admin As Site = Site.Admin()
        Dim siteCode As String = Site.Unique("sit")
        admin.GetPage("Accounting/CreateSite")
        admin.Post("Accounting/CreateSite", "SITE_CODE", siteCode, "SITE_ACTIVE", "on")
        ' The new site's id is read from its exact option label in the category form, then posted
        ' as SITE_ID.
        Dim siteId As String = Regex.Match(admin.GetPage("Course/CreateCategory"), "<option value=""(\d+)"">" & siteCode & "</option>").Groups(1).Value
        Assert.NotEqual("", siteId)

        Dim code As String = Site.Unique("cat")
        Dim list As String = CreateAndList(admin, "Category", "CATEGORY_CODE", code, "CATEGORY_DESCRIPTION", "danse " & code, "SITE_ID", siteId,
                                           "CATEGORY_ACTIVE", "on", "CATEGORY_ACTIVE", "off")
        Dim page As String = Details(admin, "Category", list, code)
        Assert.Contains("danse " & code, page)
        ' The details name the site by its code, not by its id.
        Assert.Contains("<td>Site</td><td>" & siteCode & "</td>", page)
    End Sub

    <Fact>
    Public Sub ZonesMadeThroughSubCreateAreInSubIndexAndSubDetails()
        Dim admin As Site = Site.Admin()
        Dim code As String = Site.Unique("sub")
        ' The generic form carries screen_type, which tells SubCreate which table to save into.
        Assert.Contains("name=""screen_type"" value=""Zone""", admin.GetPage("Course/SubCreate/Zone"))
        ' Each save in the same session goes on to the course list.
        For Each c As String In {code & "a", code}
            admin.Post("Course/SubCreate", "screen_type", "Zone", "ZONE_CODE", c, "ZONE_DESCRIPTION", "sud " & c, "ZONE_ACTIVE", "true")
            Assert.EndsWith("/Course", admin.LastUrl)
        Next

        Dim list As String = admin.GetPage("Course/SubIndex/Zone")
        ' The exact <td> match keeps the row of code apart from that of code & "a". The capture
        ' drops the href up to the slash before Course/, leaving a path GetPage takes.
        Dim link As Match = Regex.Match(list, "<td>" & code & "</td>[\s\S]*?href=""[^""]*/(Course/SubDetails/\d+\?ScreenName=Zone)""")
        Assert.True(link.Success, list)
        Assert.Contains("<td>sud " & code & "</td>", admin.GetPage(link.Groups(1).Value))
    End Sub

    <Fact>
    Public Sub EmptyRequiredFieldIsNamedAndNothingIsSaved()
        Dim admin As Site = Site.Admin()
        Dim code As String = Site.Unique("nov")
        admin.GetPage("Course/CreateVenue")
        Dim page As String = admin.Post("Course/CreateVenue", "VENUE_CODE", code, "VENUE_DESCRIPTION", "d", "VENUE_ADDRESS", "",
                                        "VENUE_URL", "http://x.example", "VENUE_ACTIVE", "off")
        ' The empty address is named, and the typed code stays in its input.
        Assert.Contains("<li class=""error_column"">VENUE_ADDRESS</li>", page)
        Assert.Contains("name=""VENUE_CODE"" value=""" & code & """", page)
        ' Nothing with that code reaches the venue index.
        Assert.DoesNotContain(code, admin.GetPage("Course/IndexVenue"))

        ' The generic screen checks its own way: an empty code is named too.
        page = admin.Post("Course/SubCreate", "screen_type", "Zone", "ZONE_CODE", "", "ZONE_DESCRIPTION", code, "ZONE_ACTIVE", "true")
        Assert.Contains("<li class=""error_column"">ZONE_CODE</li>", page)
        ' The unique code is used as the description here, so its absence from the index shows no
        ' zone was saved.
        Assert.DoesNotContain(code, admin.GetPage("Course/SubIndex/Zone"))
    End Sub

    <Fact>
    Public Sub SignedOutVisitGoesToLoginAndSavesNothing()
        Dim visitor As New Site()
        ' A visitor without a session gets the sign-in form instead of the list.
        Assert.Contains("name=""password""", visitor.GetPage("Course/IndexZone"))
        Dim code As String = Site.Unique("anon")
        Assert.Contains("name=""password""", visitor.Post("Course/CreateCategory", "CATEGORY_CODE", code, "SITE_ID", "1", "CATEGORY_ACTIVE", "on"))
        ' An admin finds no category with that code, so the signed-out post saved nothing.
        Assert.DoesNotContain(code, Site.Admin().GetPage("Course/IndexCategory"))
    End Sub
End Class
