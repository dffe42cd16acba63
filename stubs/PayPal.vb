' Stand-in for the PayPal REST SDK (no registry serves it): only the members that
' BaseController.MakePayment and NVP call. Nothing leaves this machine: a payment is created
' and stays unapproved ("created"), so it answers unpaid.
Namespace PayPal
    Public Class OAuthTokenCredential
        Private ReadOnly _clientId As String
        Public Sub New(ByVal clientId As String, ByVal clientSecret As String, ByVal config As Dictionary(Of String, String))
            _clientId = clientId
        End Sub
        ''' <summary>
        ''' In this stub the token is just "Bearer " followed by the client id, and the secret and
        ''' config are unused; the PayPal SDK requests a real token from PayPal's OAuth service.
        ''' </summary>
        Public Function GetAccessToken() As String
            Return "Bearer " & _clientId
        End Function
    End Class

    Public Class APIContext
        Public Property AccessToken As String
        Public Property Config As Dictionary(Of String, String)
        Public Sub New(ByVal accessToken As String)
            Me.AccessToken = accessToken
        End Sub
    End Class

    Public Class APIService
        Public Property Config As Dictionary(Of String, String)
        Public Sub New(ByVal config As Dictionary(Of String, String))
            Me.Config = config
        End Sub
    End Class
End Namespace

Namespace PayPal.Api.Payments
    Public Class Amount
        Public Property currency As String
        Public Property total As String
    End Class

    Public Class Transaction
        Public Property description As String
        Public Property amount As Amount
    End Class

    Public Class Payer
        Public Property payment_method As String
    End Class

    Public Class RedirectUrls
        Public Property cancel_url As String
        Public Property return_url As String
    End Class

    Public Class Payment
        Public Property id As String
        Public Property intent As String
        Public Property state As String
        Public Property payer As Payer
        Public Property transactions As List(Of Transaction)
        Public Property redirect_urls As RedirectUrls

        ''' <summary>Records the payment as created, never approved.</summary>
        Public Function Create(ByVal apiContext As PayPal.APIContext) As Payment
            Return New Payment With {.id = "PAY-" & Guid.NewGuid().ToString("N"), .intent = intent, .state = "created",
                                     .payer = payer, .transactions = transactions, .redirect_urls = redirect_urls}
        End Function
    End Class

    Public Class Sale
    End Class

    Public Class Links
    End Class

    Public Class Details
    End Class
End Namespace
