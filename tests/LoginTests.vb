Imports Xunit

Public Class LoginTests
    <Fact>
    Public Sub SignInPageOpens()
        Dim page = New Site().GetPage("Login/Index")
        Assert.Contains("name=""username""", page)
        Assert.Contains("name=""password""", page)
    End Sub
End Class
