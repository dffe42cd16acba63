Imports System.Text.RegularExpressions
Imports Xunit

' Jobs 18 to 20: the mail and PayPal calls of BaseController, reachable on every controller,
' and the scaffold screens that only show a page.
Public Class ScaffoldTests
    ''' <summary>The messages of the mail stand-in whose text holds this word, waiting a little for them.</summary>
    Private Shared Function MailsWith(word As String) As String()
        ' Starts empty so that, when no message ever matches, the caller gets a zero-length array
        ' rather than Nothing, and Assert.Single or Assert.Empty can report it.
        Dim found As String() = {}
        For i As Integer = 1 To 10
            ' The mail log is one text in which each message is introduced by a separator line of
            ' dashes around MESSAGE FOLLOWS. Splitting on it gives one piece per message, and only
            ' the pieces holding the word are kept. The log is reread on every attempt because the
            ' site may append to it after the request has returned.
            found = Regex.Split(Site.MailText(), "-+ MESSAGE FOLLOWS -+").Where(Function(m) m.Contains(word)).ToArray()
            If found.Length > 0 Then Exit For
            ' There are up to ten reads half a second apart, so the wait is about five seconds at
            ' most before giving up with whatever the last read found.
            Threading.Thread.Sleep(500)
        Next
        Return found
    End Function

    <Fact>
    Public Sub CreateCourseMailSendsOneMailToEveryInscribedClientAndNoneForACourseWithoutClients()
        Dim s = Site.Admin()
        Dim ref = NewSessionAndAccount(s)
        Dim zone = NewZone(s, Site.Unique("Z")), venue = NewVenue(s, Site.Unique("V"))
        Dim code = Site.Unique("CM"), empty = Site.Unique("CM")
        Dim courseId = NewCourse(s, code, ref(0), zone, venue, "2030-01-07")
        Dim emptyId = NewCourse(s, empty, ref(0), zone, venue, "2030-01-07")
        Dim item = NewItem(s, Site.Unique("I"), "10", "1", ref, zone)
        Dim names = {Site.Unique("N"), Site.Unique("N")}
        For Each name In names
            s.Post("Schedule/SelectClient", "Client", NewClient(s, name))
            s.GetPage("Item/ItemSelect/" & item)
            s.Post("Schedule/SetCart", "Course_id_select", courseId)
            s.Post("Invoice/Create")
            Assert.Contains("Invoice/Details/", s.LastUrl)
        Next

        ' Both clients were inscribed in this course through their invoices. A single message
        ' carrying both addresses therefore shows that the course mail goes out once, addressed to
        ' all inscribed clients.
        Assert.Equal("1", s.Post("Course/CreateCourseMail", "Subject", "x", "Message", "Salle changée", "COURSE_ID", courseId))
        Dim mails = MailsWith(code)
        Assert.Single(mails)
        Assert.Contains(names(0) & "@mail.example", mails(0))
        Assert.Contains(names(1) & "@mail.example", mails(0))
        ' The body is checked as it sits in the log, in quoted-printable form, where =20 is a
        ' space.
        Assert.Contains("Information=20concernant=20un=20cours", mails(0))

        ' The same mail call goes through another controller's route, as a GET with the fields in
        ' the query string. For a course nobody is inscribed in, it answers 0.
        Assert.Equal("0", s.GetPage("Client/CreateCourseMail?Subject=x&Message=y&COURSE_ID=" & emptyId))
        ' Absence cannot be waited for by polling, so a fixed pause gives any stray message time
        ' to reach the log before checking that none names the empty course.
        Threading.Thread.Sleep(1000)
        Assert.Empty(Regex.Split(Site.MailText(), "-+ MESSAGE FOLLOWS -+").Where(Function(m) m.Contains(empty)))
    End Sub

    <Fact>
    Public Sub CreateActionMailMailsThatClient()
        Dim s = Site.Admin()
        Dim name = Site.Unique("N")
        ' "Action" is also the route's own value: the number comes through the form.
        Assert.Equal("1", s.Post("Item/CreateActionMail", "Action", "1", "CLIENT_ID", NewClient(s, name)))
        Assert.Single(MailsWith(name & "@mail.example"))
    End Sub

    <Fact>
    Public Sub PayPalCallsAnswerThroughTheStandIn()
        Dim s = Site.Admin()
        Assert.Equal("1", s.GetPage("Course/MakePayment"))
        Assert.Equal("1", s.GetPage("Invoice/NVP"))
    End Sub

    <Theory>
    <InlineData("Login")>
    <InlineData("Client")>
    <InlineData("Course")>
    <InlineData("Item")>
    <InlineData("Schedule")>
    <InlineData("Invoice")>
    <InlineData("Accounting")>
    <InlineData("System")>
    <InlineData("API")>
    Public Sub EditAndDeleteOpenAndTheirPostsGoBackToIndex(controller As String)
        Dim s = Site.Admin()
        Dim edit = s.GetPage(controller & "/Edit/7")
        Assert.Contains("Modifier la fiche n° 7", edit)
        ' The edit form must post back to the same controller and record under the site's
        ' application path.
        Assert.Contains("action=""/course_dravodor_dev/" & controller & "/Edit/7""", edit)
        Assert.Contains("Supprimer la fiche n° 7", s.GetPage(controller & "/Delete/7"))
        ' The Login controller's index is the site root, so its redirect lands on BaseUrl itself;
        ' every other controller lands on BaseUrl followed by its name.
        Dim index = If(controller = "Login", "", controller)
        s.Post(controller & "/Edit/7")
        ' LastUrl holds the address after redirects were followed, so it shows where the empty
        ' post sent the browser.
        Assert.Equal(Site.BaseUrl & index, s.LastUrl)
        s.Post(controller & "/Delete/7")
        Assert.Equal(Site.BaseUrl & index, s.LastUrl)
    End Sub

    <Theory>
    <InlineData("System/Index", "<h2>Système</h2>")>
    <InlineData("System/IndexParameter", "<h2>Paramètres du système</h2>")>
    <InlineData("System/Details/3", "<h2>Fiche n° 3</h2>")>
    <InlineData("API/Index", "<h2>API</h2>")>
    <InlineData("API/Details/3", "<h2>Fiche n° 3</h2>")>
    <InlineData("Schedule/Details/3", "<h2>Fiche n° 3</h2>")>
    Public Sub ScaffoldScreenOpens(path As String, heading As String)
        Assert.Contains(heading, Site.Admin().GetPage(path))
    End Sub

    <Theory>
    <InlineData("System")>
    <InlineData("API")>
    <InlineData("Schedule")>
    Public Sub CreateOpensAndItsPostGoesBackToIndex(controller As String)
        Dim s = Site.Admin()
        Assert.Contains("action=""/course_dravodor_dev/" & controller & "/Create""", s.GetPage(controller & "/Create"))
        s.Post(controller & "/Create")
        ' As with Edit and Delete, the empty form post must end on the controller's index.
        Assert.Equal(Site.BaseUrl & controller, s.LastUrl)
    End Sub
End Class
