Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions

' One browser session on the started site (scripts/start.sh): its own cookies, so its own
' ASP.NET session and shopping cart.
Public Class Site
    ''' <summary>
    ''' SITE_URL overrides the address. Its trailing slash matters because relative paths such as
    ''' Course/Index are resolved against it.
    ''' </summary>
    Public Shared ReadOnly BaseUrl As String = If(Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8080/course_dravodor_dev/")
    ''' <summary>
    ''' The mail log is found four folders above the folder holding the test binaries, under .run.
    ''' </summary>
    Public Shared ReadOnly MailLog As String = IO.Path.Combine(AppContext.BaseDirectory, "../../../../.run/mail.log")
    Private ReadOnly _client As HttpClient
    Public Property LastUrl As String

    Public Sub New()
        ' Each instance owns its cookie container, so two Site objects never share a session or
        ' cart. Redirects are followed so that a post ends on its target page.
        Dim handler As New HttpClientHandler With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = True}
        _client = New HttpClient(handler) With {.BaseAddress = New Uri(BaseUrl), .Timeout = TimeSpan.FromMinutes(3)}
    End Sub

    Public Function GetPage(path As String) As String
        ' .Result blocks until the response arrives; the three-minute timeout bounds that wait.
        Dim response = _client.GetAsync(path).Result
        ' After redirects, the response's request is the last one sent, so LastUrl is the final
        ' address rather than the requested path.
        LastUrl = response.RequestMessage.RequestUri.ToString()
        Return response.Content.ReadAsStringAsync().Result
    End Function

    Public Function Post(path As String, ParamArray fields As String()) As String
        Dim pairs As New List(Of KeyValuePair(Of String, String))
        ' Fields alternate name and value, so an odd count fails on fields(i + 1). A list rather
        ' than a dictionary keeps repeated names.
        For i As Integer = 0 To fields.Length - 1 Step 2
            pairs.Add(New KeyValuePair(Of String, String)(fields(i), fields(i + 1)))
        Next
        Dim response = _client.PostAsync(path, New FormUrlEncodedContent(pairs)).Result
        LastUrl = response.RequestMessage.RequestUri.ToString()
        Return response.Content.ReadAsStringAsync().Result
    End Function

    ''' <summary>A new session signed in with these credentials.</summary>
    Public Shared Function SignedIn(username As String, password As String) As Site
        Dim s As New Site()
        s.Post("Login/Index", "username", username, "password", password)
        Return s
    End Function

    Public Shared Function Admin() As Site
        Return SignedIn("admin", "admin")
    End Function

    ''' <summary>A name no earlier run has used.</summary>
    Public Shared Function Unique(prefix As String) As String
        ' Time of day to the millisecond, plus a random number below 1000, makes clashes between
        ' runs and within a run unlikely.
        Return prefix & DateTime.UtcNow.ToString("HHmmssfff") & New Random().Next(1000)
    End Function

    Public Shared Function MailText() As String
        ' ReadWrite sharing lets the log be read while the site still has it open for writing.
        Using f As New IO.FileStream(MailLog, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
            Return New IO.StreamReader(f).ReadToEnd()
        End Using
    End Function
End Class
