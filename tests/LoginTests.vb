Imports System.Text.RegularExpressions
Imports Xunit

Public Class LoginTests
    <Fact>
    Public Sub SignInPageOpens()
        ' A new Site has no session, so this is the page a signed-out visitor gets.
        Dim page = New Site().GetPage("Login/Index")
        Assert.Contains("name=""username""", page)
        Assert.Contains("name=""password""", page)
    End Sub

    ''' <summary>The text of the last mail sent to this address, its body decoded.</summary>
    Private Shared Function MailTo(address As String) As String
        Dim log As String = Site.MailText()
        ' Takes the last mention of the address, so older mails to the same address are passed
        ' over. With no mention, an empty string is returned.
        Dim at As Integer = log.LastIndexOf(address)
        If at < 0 Then Return ""
        ' The message runs from the nearest start marker before that mention to the first end
        ' marker after it. A missing start marker falls back to the log's start, and a missing end
        ' marker to its end.
        Dim start As Integer = log.LastIndexOf("---------- MESSAGE FOLLOWS ----------", at)
        Dim [end] As Integer = log.IndexOf("------------ END MESSAGE ------------", at)
        Dim msg As String = log.Substring(Math.Max(start, 0), If([end] < 0, log.Length, [end]) - Math.Max(start, 0))
        ' Stripping the b' and ' that wrap every log line leaves the raw message text.
        Dim body As String = Regex.Replace(msg, "^b'|'$", "", RegexOptions.Multiline)
        ' Blank lines separate the headers and the parts, so each block is tried as base64 on its
        ' own.
        Dim parts() As String = Regex.Split(body, "\r?\n\r?\n")
        Dim text As New System.Text.StringBuilder(msg)
        For Each p As String In parts
            Try
                ' Whitespace is removed so base64 broken over lines decodes. Blocks that are not
                ' base64 throw FormatException and are skipped. Decoded text is appended after the
                ' raw message, so both can be searched.
                text.Append(System.Text.Encoding.UTF8.GetString(Convert.FromBase64String(Regex.Replace(p, "\s", ""))))
            Catch ex As FormatException
            End Try
        Next
        Return text.ToString()
    End Function

    <Theory>
    <InlineData(1, "Client/Welcome_client")>
    <InlineData(2, "Client/Welcome_teacher")>
    <InlineData(5, "Client/Welcome_admin")>
    <InlineData(3, "Client/Details/")>
    Public Sub SignInLandsOnTheWelcomeScreenOfItsType(type As Integer, landing As String)
        Dim admin As Site = Site.Admin()
        Dim user As String = ClientTests.CreateClient(admin, type)
        Dim s As Site = Site.SignedIn(user, "pw" & user)
        ' Type 3 lands on the client's own Details page, so its id is added to the expected path.
        If landing.EndsWith("/") Then landing &= ClientTests.ClientId(admin, user)
        Assert.EndsWith(landing, s.LastUrl)
        Assert.Contains(user, s.GetPage("Login/Welcome"))
    End Sub

    <Fact>
    Public Sub WrongPasswordShowsItsMessage()
        Dim s As New Site()
        Dim page As String = s.Post("Login/Index", "username", "admin", "password", "not-admin")
        ' HtmlDecode turns entities back into characters, so the message with its apostrophe
        ' compares as plain text.
        Assert.Contains("Vous avez entré un mauvais mot de passe ou nom d'usager", Net.WebUtility.HtmlDecode(page))
        ' A failed sign-in leaves no session, so the admin welcome sends the visitor to the base
        ' URL.
        s.GetPage("Client/Welcome_admin")
        Assert.Equal(Site.BaseUrl, s.LastUrl)

        ' a password is matched with its case
        page = s.Post("Login/Index", "username", "admin", "password", "ADMIN")
        Assert.Contains("mauvais mot de passe", page)
    End Sub

    <Fact>
    Public Sub IndexScheduleBringsTheSignedInUserBackToSchedule()
        Dim s As New Site()
        Dim page As String = s.GetPage("Login/IndexSchedule")
        ' The IndexSchedule form carries a hidden redirectto value, which the sign-in post sends
        ' back.
        Assert.Contains("name=""redirectto"" value=""Schedule-Index""", page)
        s.Post("Login/Index", "username", "admin", "password", "admin", "redirectto", "Schedule-Index")
        Assert.EndsWith("/Schedule", s.LastUrl)

        ' a wrong password goes back there too, with its message
        Dim t As New Site()
        page = t.Post("Login/Index", "username", "admin", "password", "bad", "redirectto", "Schedule-Index")
        Assert.EndsWith("/Schedule", t.LastUrl)
        Assert.Contains("mauvais mot de passe", Net.WebUtility.HtmlDecode(page))
    End Sub

    <Fact>
    Public Sub LogoutEndsTheSessionAndDetailsShowsTheClient()
        Dim admin As Site = Site.Admin()
        Dim user As String = ClientTests.CreateClient(admin, 1)
        Dim page As String = admin.GetPage("Login/Details/" & ClientTests.ClientId(admin, user))
        Assert.Contains(user & "@mail.example", page)
        ' After logout, both the logout and a details page end on the base URL, so the session is
        ' gone.
        admin.GetPage("Login/Logout")
        Assert.Equal(Site.BaseUrl, admin.LastUrl)
        admin.GetPage("Login/Details/1")
        Assert.Equal(Site.BaseUrl, admin.LastUrl)
    End Sub

    Private Shared Function Register(s As Site, user As String, last As String) As String
        ' The password is "pw" followed by the user name, the one later passed to SignedIn.
        Return s.Post("Login/Create", "CLIENT_FIRST_NAME", "Nouveau", "CLIENT_LAST_NAME", last, "CLIENT_USER_NAME", user,
                      "CLIENT_USER_PASSWORD", "pw" & user, "CLIENT_EMAIL", user & "@mail.example")
    End Function

    <Fact>
    Public Sub RegistrationSavesTheAccountAndMailsItsCredentials()
        Dim user As String = Site.Unique("reg")
        Dim r As New Site()
        Assert.Contains("name=""CLIENT_USER_PASSWORD""", r.GetPage("Login/Create"))
        Dim page As String = Register(r, user, "Inscrit")
        ' Registration stays on the base URL with a success message rather than signing the
        ' visitor in.
        Assert.Equal(Site.BaseUrl, r.LastUrl)
        Assert.Contains("La création de votre compte a été complétée avec succès", Net.WebUtility.HtmlDecode(page))
        Dim s As Site = Site.SignedIn(user, "pw" & user)
        ' The registered account signs in as a client, landing on the client welcome.
        Assert.EndsWith("Client/Welcome_client", s.LastUrl)
        Dim mail As String = MailTo(user & "@mail.example")
        Assert.Contains("Votre compte personnel", mail)
        Assert.Contains("pw" & user, mail)
    End Sub

    <Fact>
    Public Sub RegistrationWithATakenUserNameIsRefused()
        Dim user As String = Site.Unique("twice")
        Register(New Site(), user, "Premier")
        Dim page As String = Register(New Site(), user, "Second")
        Assert.Contains("Le nom d'usager existe déjà", Net.WebUtility.HtmlDecode(page))
        ' The filter by user name shows only the first registrant's last name, so the refused
        ' registration saved nothing.
        Assert.Contains("Premier", Site.Admin().Post("Client/SetClientFilter", "CLIENT_USER_NAME", user))
        Assert.DoesNotContain("Second", Site.Admin().Post("Client/SetClientFilter", "CLIENT_USER_NAME", user))
    End Sub

    <Fact>
    Public Sub RegistrationWithAnEmptyRequiredFieldNamesItThenTheCorrectedFormSaves()
        Dim user As String = Site.Unique("empty")
        Dim r As New Site()
        Dim page As String = Register(r, user, "")
        ' The empty last name is named while the typed user name stays in the form.
        Assert.Contains("<li class=""error_column"">CLIENT_LAST_NAME</li>", page)
        Assert.Contains("value=""" & user & """", page)
        ' The refused form saved no account, so signing in with its password fails.
        Assert.Contains("mauvais mot de passe", New Site().Post("Login/Index", "username", user, "password", "pw" & user))

        ' The same Site posts again with the last name filled, and the account is then saved.
        page = Register(r, user, "Corrige")
        Assert.Contains("La création de votre compte a été complétée avec succès", Net.WebUtility.HtmlDecode(page))
        Assert.EndsWith("Client/Welcome_client", Site.SignedIn(user, "pw" & user).LastUrl)
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub ForgetMailsTheCredentialsToTheClient(byUserName As Boolean)
        Dim admin As Site = Site.Admin()
        Dim user As String = ClientTests.CreateClient(admin, 1, "fgt")
        Assert.Contains("name=""CLIENT_EMAIL""", New Site().GetPage("Login/Forget"))
        If byUserName Then
            ' This path gives the e-mail and the user name and leaves both names empty.
            Call New Site().Post("Login/Forget", "CLIENT_EMAIL", user & "@mail.example", "CLIENT_USER_NAME", user, "CLIENT_FIRST_NAME", "", "CLIENT_LAST_NAME", "")
        Else
            ' This path names the client instead, with the address upper-cased and a trailing
            ' space, so the lookup is expected to ignore case and that space.
            Call New Site().Post("Login/Forget", "CLIENT_EMAIL", user.ToUpper() & "@MAIL.EXAMPLE ", "CLIENT_USER_NAME", "", "CLIENT_FIRST_NAME", user, "CLIENT_LAST_NAME", "Essai")
        End If
        Dim mail As String = MailTo(user & "@mail.example")
        Assert.Contains("Votre mot de passe", mail)
        Assert.Contains("pw" & user, mail)
    End Sub

    <Theory>
    <InlineData("", "admin", "Votre courriel est obligatoire")>
    <InlineData("nobody@mail.example", "nobody-at-all", "Les valeurs saisies ne correspondent")>
    <InlineData("other@mail.example", "admin", "Les valeurs saisies ne correspondent")>
    Public Sub ForgetRefusesWithItsMessage(email As String, user As String, message As String)
        Dim s As New Site()
        ' An empty e-mail gives the required-field message. An unknown user, or a known user with
        ' another e-mail, gives the mismatch message. In every case the visitor stays on the base
        ' URL.
        Dim page As String = s.Post("Login/Forget", "CLIENT_EMAIL", email, "CLIENT_USER_NAME", user, "CLIENT_FIRST_NAME", "", "CLIENT_LAST_NAME", "")
        Assert.Equal(Site.BaseUrl, s.LastUrl)
        Assert.Contains(message, Net.WebUtility.HtmlDecode(page))
    End Sub
End Class
