' Base for the data models. It holds the database connection the model methods use, chooses its
' settings from the application path, and reports errors by mail through a nested controller
' subclass.
Imports MySql.Data.MySqlClient

Namespace CoursE
Public Class BaseModel
    ''' <summary>
    ''' Public and set by either constructor. Derived models read it and pass it along, so replacing
    ''' it affects every model sharing it.
    ''' </summary>
    Public _con As New MySqlConnection

    ''' <summary>
    ''' Mails the origin, message and stack trace. If that mail fails, a second fixed-text mail is
    ''' tried, and a failure there reaches the caller. Otherwise it returns 0.
    ''' </summary>
    Public Function LogError(ByVal ErrorLevel As Integer, ByVal Origine As String, ByVal Message As String, ByVal StackTrace As String)
        Dim ToMail As New Collection
        ToMail.Add("support@mail.example")
        ' The nested subclass is created only to call the CreateMail it inherits.
        Dim basec As New basec
        Try
            basec.CreateMail("Erreur sur le serveur dans la fonction : " & Origine, Message & "<br />" & StackTrace, ToMail)
        Catch ex As Exception
            basec.CreateMail("Erreur sur l'envoi de l'erreur", "Vraiment grave", ToMail)
        End Try
        Return 0

    End Function
    ''' <summary>
    ''' Reads the Shared WebPath that Session_Start sets. Before any session has started it is
    ''' Nothing, and the first StartsWith throws.
    ''' </summary>
    Public Sub New()
        ' The dev prefix must be tested first because "/course_dravodor" is a prefix of it.
        ' Application paths start with "/", so the third branch takes every other path.
        If MvcApplication.WebPath.StartsWith("/course_dravodor_dev") Then
            _con = New MySqlConnection("server=localhost;User Id=dbadmin2;Password=YOUR_DB_PASSWORD;database=course_app_dev;Persist Security Info=True;Convert Zero Datetime=True;Allow Zero Datetime=True")
        ElseIf MvcApplication.WebPath.StartsWith("/course_dravodor") Then
            _con = New MySqlConnection("server=localhost;User Id=dbadmin;Password=YOUR_PROD_DB_PASSWORD;database=course_app;Persist Security Info=True;Convert Zero Datetime=True;Allow Zero Datetime=True")
        ElseIf MvcApplication.WebPath.StartsWith("/") Then
            _con = New MySqlConnection("server=203.0.113.10;User Id=dbadmin;Password=YOUR_DB_PASSWORD;database=course_app_dev;Persist Security Info=True;Convert Zero Datetime=True;Allow Zero Datetime=True")
        Else
            _con = Nothing
        End If
    End Sub

    Public Sub New(ByVal connection As MySqlConnection)
        _con = connection
    End Sub
    Public Class basec
        Inherits BaseController
        Public Overrides Function FillForeignTable() As System.Collections.Hashtable

        End Function
    End Class

End Class
End Namespace
