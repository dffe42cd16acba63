' Application class that stores the app's base path for other code, registers the MVC routes, and
' declares the status and type enumerations the models use. WebPath is Shared, so BaseModel and
' the views read the value set by the latest session start.
Imports System.Web
Imports System.Web.Mvc
Imports System.Web.Routing

Namespace CoursE
Partial Public Class MvcApplication
    Inherits System.Web.HttpApplication
    Public Shared WebPath As String

    Sub Session_Start()
        ' On doit le mettre en Shared pour pouvoir y acceder a partir
        ' du fichier d'action et des views
        WebPath = Request.ApplicationPath.ToString()
        ' Ensures a trailing slash: "/app" becomes "/app/", while the root "/" stays as it is.
        If Not WebPath.EndsWith("/") Then
            WebPath = WebPath & "/"
        End If
    End Sub

    Sub Application_Start()
        AreaRegistration.RegisterAllAreas()
        RegisterRoutes(RouteTable.Routes)
    End Sub

    Shared Sub RegisterRoutes(ByVal routes As RouteCollection)
        routes.IgnoreRoute("{resource}.axd/{*pathInfo}")
        ' Requests that omit parts default to the Login controller's Index action, and the id may
        ' be left out.
        routes.MapRoute("Default", "{controller}/{action}/{id}", New With {.controller = "Login", .action = "Index", .id = UrlParameter.Optional})
    End Sub


    ''' <summary>
    ''' Members without a number continue from the previous one, so MoneyAfterTax is 2 and
    ''' PercentAfterTax is 4.
    ''' </summary>
    Public Enum InvoiceRebateType
        NotDef = 0
        MoneyBeforeTax = 1
        MoneyAfterTax
        PercentBeforeTax
        PercentAfterTax
    End Enum


    ''' <summary>
    ''' Paid is 4 and Partially is 2.
    ''' </summary>
    Public Enum InvoiceStatus
        NotPaid = 1
        Partially
        Cancelled
        Paid
    End Enum

    Public Enum TransactionPaymentStatus
        Accepted = 1
        WaitConfirmation
        Confirmed
        Canceled
    End Enum

    Public Enum ClientType
        User = 1
        Teacher
        Manager
        Finance
        Admin
    End Enum
    ''' <summary>
    ''' No starting value is given, so AdminCourse is 0.
    ''' </summary>
    Public Enum ScheduleScreenModeType
        AdminCourse
        AdminCourseSelect
        AdminInscription
        AdminSeance
        TeacherPresence
        ClientInscription
        ClientSeance
        ClientSelf
        WebSite
    End Enum

    Public Enum ScheduleTypeREMOVED
        RegisteredByInscription = 1
        RegisteredManual
        CancelledManual
        CancelledCourse
        PastAttended
        PastNotAttended
    End Enum

    Public Enum ScheduleClientStatus
        Registered = 1
        CancelledManual
        CancelledCourse
        PastAttended
        PastNotAttended
        PastCancelled
    End Enum
    Public Enum ScheduleClientType
        RegisteredByInscription = 1
        RegisteredManual
        RegisteredManualMoney
        RegisteredManualPoint
    End Enum

    ''' <summary>
    ''' Point is 6 and DiscountCash is 10. These are the two methods
    ''' UpdateInvoiceStatusFromTransactions treats as discounts.
    ''' </summary>
    Public Enum TransactionPaymentMethod
        Cash = 1
        Check
        CreditCardVisa
        Paypal
        ClientCredit
        Point
        CashPoint
        CreditCardMC
        GiftCertificate
        DiscountCash
        DiscountPercent
    End Enum

    Function GetPath() As String
        ' Returns only the host name of the current request, without scheme, port or path.
        Return HttpContext.Current.Request.Url.Host
    End Function
End Class
End Namespace
