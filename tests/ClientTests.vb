Imports System.Text.RegularExpressions
Imports Xunit

Public Class ClientTests
    ''' <summary>An administrator creates a client of this type through Client/Create; returns its user name
    ''' (its password is "pw" and the user name, its first name the user name, its e-mail user@mail.example).</summary>
    Friend Shared Function CreateClient(admin As Site, type As Integer, Optional prefix As String = "cl") As String
        ' The filter test below finds its three clients by this prefix, so it relies on the name
        ' beginning with it.
        Dim user As String = Site.Unique(prefix)
        ' CLIENT_TYPE is sent as a number; the tests use 1 and 2, and type 2 is listed as
        ' Enseignant.
        admin.Post("Client/Create", "CLIENT_FIRST_NAME", user, "CLIENT_LAST_NAME", "Essai", "CLIENT_USER_NAME", user,
                   "CLIENT_USER_PASSWORD", "pw" & user, "CLIENT_EMAIL", user & "@mail.example", "CLIENT_TYPE", type.ToString)
        Return user
    End Function

    ''' <summary>The client list, filtered by this user name, gives the client's id.</summary>
    Friend Shared Function ClientId(admin As Site, user As String) As String
        ' Only the user name is posted to the filter, and the first details link in the result
        ' gives the id; when nothing matches, Groups(1).Value is an empty string.
        Dim page As String = admin.Post("Client/SetClientFilter", "CLIENT_USER_NAME", user)
        Return Regex.Match(page, "Client/Details/(\d+)").Groups(1).Value
    End Function

    Private Shared Function Rows(page As String) As Integer
        ' Each client row carries class client, so counting that opening tag counts the listed
        ' clients.
        Return Regex.Matches(page, "<tr class=""client"">").Count
    End Function

    <Fact>
    Public Sub AdminCreatesClientFindsItInListAndOpensDetails()
        Dim admin As Site = Site.Admin()
        ' The create form must offer the CLIENT_TYPE field.
        Assert.Contains("name=""CLIENT_TYPE""", admin.GetPage("Client/Create"))
        Dim user As String = CreateClient(admin, 1)
        ' A saved client redirects to the client list.
        Assert.EndsWith("/Client", admin.LastUrl)
        ' A filter post with no fields must still list the new client.
        Assert.Contains(user, admin.Post("Client/SetClientFilter"))
        Dim details As String = admin.GetPage("Client/Details/" & ClientId(admin, user))
        Assert.Contains("Client " & user & " Essai", details)
        Assert.Contains(user & "@mail.example", details)
        ' The details of a client still show the section of inscribed courses.
        Assert.Contains("Cours inscrits", details)
    End Sub

    <Fact>
    Public Sub ClientListFiltersByNameAndByTypeAndSortsByTypeThenName()
        Dim admin As Site = Site.Admin()
        Dim prefix As String = Site.Unique("flt")
        ' The prefixes b, c and a with types 2, 1 and 1 make the expected sort order differ from
        ' creation order.
        Dim teacher As String = CreateClient(admin, 2, prefix & "b")
        Dim pupil As String = CreateClient(admin, 1, prefix & "c")
        Dim other As String = CreateClient(admin, 1, prefix & "a")

        ' Empty fields beside the first name must not narrow the search, so exactly one row comes
        ' back.
        Dim page As String = admin.Post("Client/SetClientFilter", "CLIENT_FIRST_NAME", pupil, "CLIENT_LAST_NAME", "", "CLIENT_USER_NAME", "", "CLIENT_EMAIL", "")
        Assert.Equal(1, Rows(page))
        Assert.Contains(pupil, page)

        ' type 1 before type 2, then by first name
        page = admin.Post("Client/SetClientFilter", "CLIENT_FIRST_NAME", prefix)
        Assert.Equal(3, Rows(page))
        ' With prefix P, other (type 1, Pa…) comes before pupil (type 1, Pc…), and teacher (type
        ' 2, Pb…) comes last although its name sorts between the two, because type sorts first.
        Assert.True(page.IndexOf(other) < page.IndexOf(pupil) AndAlso page.IndexOf(pupil) < page.IndexOf(teacher), page)

        ' Filtering on type 2 alone must list only rows shown as Enseignant, so the row count must
        ' equal the count of Enseignant cells.
        page = admin.Post("Client/SetClientFilter", "CLIENT_TYPE", "2")
        Assert.Contains(teacher, page)
        Assert.DoesNotContain(pupil, page)
        Assert.Equal(Rows(page), Regex.Matches(page, "<td>Enseignant</td>").Count)
    End Sub

    <Fact>
    Public Sub ClientListFiltersByANameWithAnApostrophe()
        Dim admin As Site = Site.Admin()
        ' The filter must match a last name that holds an apostrophe and list exactly that client.
        Dim last As String = "L'Heureux" & Site.Unique("")
        Dim user As String = Site.Unique("apo")
        ' No e-mail is posted here, unlike in CreateClient.
        admin.Post("Client/Create", "CLIENT_FIRST_NAME", user, "CLIENT_LAST_NAME", last, "CLIENT_USER_NAME", user,
                   "CLIENT_USER_PASSWORD", "pw", "CLIENT_TYPE", "1")
        Dim page As String = admin.Post("Client/SetClientFilter", "CLIENT_LAST_NAME", last)
        Assert.Equal(1, Rows(page))
        Assert.Contains(user, page)
    End Sub

    <Fact>
    Public Sub ClientWithEmptyRequiredFieldOrInvalidValueIsRefusedWithFieldNamed()
        Dim admin As Site = Site.Admin()
        ' Each bad set ends with the field that must be named: an empty last name, a non-numeric
        ' CLIENT_POINT and an unreadable CLIENT_BIRTHDAY.
        For Each bad As String() In {({"CLIENT_LAST_NAME", ""}), ({"CLIENT_LAST_NAME", "Essai", "CLIENT_POINT", "abc"}),
                                     ({"CLIENT_LAST_NAME", "Essai", "CLIENT_BIRTHDAY", "pas une date"})}
            Dim user As String = Site.Unique("nolast")
            admin.GetPage("Client/Create")
            ' The bad pair is appended after the common fields, so the field to name is the
            ' next-to-last element, e.g. CLIENT_POINT at index 2 of
            ' {"CLIENT_LAST_NAME","Essai","CLIENT_POINT","abc"}.
            Dim page As String = admin.Post("Client/Create", {"CLIENT_FIRST_NAME", user, "CLIENT_USER_NAME", user,
                                            "CLIENT_USER_PASSWORD", "pw", "CLIENT_TYPE", "1"}.Concat(bad).ToArray())
            Assert.Contains("Certains champs obligatoires", page)
            Assert.Contains("<li class=""error_column"">" & bad(bad.Length - 2) & "</li>", page)
            ' The typed user name must be refilled in the form.
            Assert.Contains("value=""" & user & """", page)
            ' A refusal means no client was saved, so filtering on its user name must not find it.
            Assert.DoesNotContain(user, admin.Post("Client/SetClientFilter", "CLIENT_USER_NAME", user))
        Next
    End Sub

    <Theory>
    <InlineData("Client/Index")>
    <InlineData("Client/Create")>
    <InlineData("Client/Details/1")>
    <InlineData("Client/Welcome_admin")>
    <InlineData("Client/Welcome_client")>
    <InlineData("Client/Welcome_teacher")>
    Public Sub SignedOutVisitGoesToSignIn(path As String)
        ' Each protected client page, the three welcome screens included, must send an unsigned
        ' visit to the base URL.
        Dim s As New Site()
        s.GetPage(path)
        Assert.Equal(Site.BaseUrl, s.LastUrl)
    End Sub

    ''' <summary>Admin creates a teacher, a course that the teacher gives, a sale item of one course,
    ''' and a pupil who buys that item with the course through the cart.</summary>
    Private Shared Function CourseBoughtAndGiven(admin As Site, ByRef pupil As String, ByRef teacher As String) As String
        ' The teacher is created with type 2 and the pupil with type 1.
        teacher = CreateClient(admin, 2, "tch")
        pupil = CreateClient(admin, 1, "pup")
        Dim code As String = Site.Unique("CRS")
        ' The course is taught by the teacher through EMPLOYEE_ID, starts today and belongs to
        ' session 1.
        admin.Post("Course/Create", "COURSE_CODE", code, "COURSE_DESCRIPTION", "Cours " & code, "EMPLOYEE_ID", ClientId(admin, teacher),
                   "COURSE_D_O_W", "2", "COURSE_START_HOUR", "18:00", "COURSE_END_HOUR", "19:30", "COURSE_DATE_START", DateTime.Today.ToString("yyyy-MM-dd"),
                   "COURSE_SESSION_COUNT", "2", "COURSE_IS_ITEM", "false", "COURSE_IS_MULTIPASS", "false", "COURSE_IS_LATE_PENALTY", "false",
                   "COURSE_ACTIVE", "1", "COURSE_POINT", "0", "COURSE_MAX_INSCRIPTION", "10", "SESSION_ID", "1")
        ' The admin welcome screen lists each course as a details link whose text is a number,
        ' followed by the code cell; the id is taken from the link that precedes this code.
        Dim courseId As String = Regex.Match(admin.GetPage("Client/Welcome_admin"), "Course/Details/(\d+)"">\d+</a></td>\s*<td>" & code & "<").Groups(1).Value
        ' An empty id means the course was not found on the admin welcome screen.
        Assert.NotEqual("", courseId)

        Dim itemCode As String = Site.Unique("ITM")
        admin.Post("Item/Create", "ITEM_CODE", itemCode, "ITEM_DESCRIPTION", "Article " & itemCode, "ITEM_PRICE", "20", "ITEM_ACTIVE", "on",
                   "ACCOUNTING_ID", "1", "ITEM_COURSE_COUNT", "1", "SESSION_ID", "1", "ITEM_MULTI", "false", "ITEM_VALIDITY_PERIOD", "0", "ITEM_POINT", "0")
        Dim items As String = admin.GetPage("Item/Index")
        Dim itemId As String = Regex.Match(items, "Item/Details/(\d+)""[^<]*</a>(?:(?!</tr>).)*" & itemCode, RegexOptions.Singleline).Groups(1).Value
        ' The first pattern finds a details link before the code in the same row; when it finds
        ' nothing, the second looks for a link after the code, before the next row starts.
        If itemId = "" Then itemId = Regex.Match(items, itemCode & "(?:(?!<tr).)*Item/Details/(\d+)", RegexOptions.Singleline).Groups(1).Value
        Assert.NotEqual("", itemId)

        ' Checkout order: choose the client, add the item, pick the course for it, then post
        ' Invoice/Create, which saves the session's cart.
        admin.Post("Schedule/SelectClient", "Client", ClientId(admin, pupil))
        admin.GetPage("Item/ItemSelect/" & itemId)
        admin.Post("Schedule/SetCart", "Course_id_select", courseId)
        admin.Post("Invoice/Create")
        ' Invoice/Create redirects to Invoice/Details only when the invoice was saved; a cart
        ' without a client goes to Schedule instead.
        Assert.Contains("Invoice/Details/", admin.LastUrl)
        Return code
    End Function

    <Fact>
    Public Sub EachWelcomeScreenShowsItsUsersOwnData()
        Dim admin As Site = Site.Admin()
        Dim pupil As String = Nothing, teacher As String = Nothing
        Dim code As String = CourseBoughtAndGiven(admin, pupil, teacher)

        ' The admin welcome screen is opened after filtering on the pupil, and it must show both
        ' the pupil and the course code.
        admin.Post("Client/SetClientFilter", "CLIENT_USER_NAME", pupil)
        Dim page As String = admin.GetPage("Client/Welcome_admin")
        Assert.Contains("Accueil administrateur", page)
        Assert.Contains(code, page)
        Assert.Contains(pupil, page)

        ' The pupil signs in with the password CreateClient set, "pw" followed by the user name.
        page = Site.SignedIn(pupil, "pw" & pupil).GetPage("Client/Welcome_client")
        Assert.Contains("Bienvenue " & pupil, page)
        ' Only the text between Mes cours and Cours offerts is checked, so the course must be
        ' among the user's own courses and not merely on offer.
        Dim own As String = page.Substring(page.IndexOf("Mes cours"), page.IndexOf("Cours offerts") - page.IndexOf("Mes cours"))
        Assert.Contains(code, own)

        ' A client who bought nothing must not see the course among its own.
        Dim other As String = CreateClient(admin, 1, "oth")
        page = Site.SignedIn(other, "pw" & other).GetPage("Client/Welcome_client")
        own = page.Substring(page.IndexOf("Mes cours"), page.IndexOf("Cours offerts") - page.IndexOf("Mes cours"))
        Assert.DoesNotContain(code, own)

        ' The teacher must see the course it gives in its own list.
        page = Site.SignedIn(teacher, "pw" & teacher).GetPage("Client/Welcome_teacher")
        Assert.Contains("Bienvenue " & teacher, page)
        own = page.Substring(page.IndexOf("Mes cours"), page.IndexOf("Cours offerts") - page.IndexOf("Mes cours"))
        Assert.Contains(code, own)

        page = admin.GetPage("Client/Details/" & ClientId(admin, pupil))
        ' On the pupil's details the course must appear after the Cours inscrits heading.
        Assert.Contains(code, page.Substring(page.IndexOf("Cours inscrits")))
    End Sub
End Class
