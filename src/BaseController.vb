Imports System.IO
Imports System.Net
Imports System.Net.Mail
Imports System.Text
Imports System.Web
Imports System.Web.Mvc
Imports System.Web.UI

Namespace CoursE
    Public MustInherit Class BaseController
        Inherits System.Web.Mvc.Controller

        Public Controllername As String

        ' TableAdapter to feed link between row by Table name DropDownList
        ' Key  -> the table name to read
        ' index 0-> The table adapter
        ' index 1-> The field to put as value
        ' index 2-> the field to put as text
        MustOverride Function FillForeignTable() As Hashtable

        <NonAction()>
        Public Sub GetSelfName()
            Controllername = Me.GetType().ToString()
            Controllername = Controllername.Substring(Controllername.LastIndexOf(".") + 1, Controllername.Length - Controllername.LastIndexOf(".") - Len("controller") - 1).ToLower
        End Sub

        Public Overridable Function AddRow(ByVal dr As DataRow) As Integer
            Return 1
        End Function

        Public Function GetView(ByVal viewname As String) As String
            Dim sw As New System.Text.StringBuilder
            Dim sw1 As New System.IO.StringWriter(sw)
            Dim output As New HtmlTextWriter(sw1)

            'get the template from the file
            Dim viewResult As ViewEngineResult = ViewEngines.Engines.FindView(Me.ControllerContext, viewname, "")
            Dim viewContext As ViewContext = New ViewContext(Me.ControllerContext, viewResult.View, Me.ViewData, Me.TempData, sw1)
            viewContext.View.Render(viewContext, sw1)
            Return sw1.GetStringBuilder.ToString()
        End Function
        Public Function RefuseAccess(Optional ByVal Prohibited As Collection = Nothing) As Boolean

            'put code here if any action to do when refusing access
            If Not IsNothing(Session("create_user")) Then
                Session.Remove("create_user")
                Return False
            End If

            If IsNothing(Session("user_info")) Then
                Return True
            Else
                Dim curuser As coursedata.clientRow
                curuser = Session("user_info")
                If Not IsNothing(Prohibited) AndAlso Prohibited.FindIn(curuser.CLIENT_TYPE) Then
                    Return True
                Else
                    Return False
                End If
            End If
        End Function

        Sub New()
            'get the name of the current controller
            ' using me will return the calling heritage
            GetSelfName()
        End Sub

        <NonAction()>
        Public Sub PutHashToViewData(ByVal h As Hashtable)
            For i = 0 To h.Count - 1
                ViewData.Add(h.Keys(i), h.Values(i))
            Next
        End Sub

        'create is the same for every controller
        <NonAction()>
        Function CreateBase(ByVal collection As FormCollection, ByVal dt As DataTable) As ActionResult

            If RefuseAccess() Then
                Return RedirectToAction("Index", "Login")
            End If
            'well here I will use only the first level of datatable to get informations
            'add direct table identification if you find someting that cannot be
            'used with direct add
            Dim t_datatablename As String = dt.TableName.ToLower
            Dim dr As DataRow = dt.NewRow

            If Not IsNothing(Session("row" + t_datatablename)) Then
                dr = Session("row" + t_datatablename)
                dr.ClearErrors()
                Session.Remove("row" + t_datatablename)
            Else
                Dim col As DataColumn
                'Go in every columns of the row to check if any field as a default date value
                'such a a creation date. If it's there - take the actual date/time
                For Each col In dr.Table.Columns
                    If col.ColumnName.EndsWith("_CREATION_DATE") Then dr.Item(col.ColumnName) = Now
                Next

            End If

            'Go in every columns of the row to check if any field is a last modification date
            'If it's there - take the actual date/time
            Dim col1 As DataColumn
            For Each col1 In dr.Table.Columns
                If col1.ColumnName.EndsWith("_LAST_MODIFICATION_DATE") Then dr.Item(col1.ColumnName) = Now()
            Next

            'Now, I must put the value of the table in the columns
            For colcount = 0 To dt.Columns.Count - 1
                'check in every column of the datatable
                ' until I match the name (reverse looping can be used in some ways
                'values that are in the datatable but not in the row_name (they are the foreignkey)
                'will be boosted out like that
                If dt.Columns(colcount).ColumnName.ToUpper = t_datatablename.ToUpper + "_ID" Then
                    ' if the column is the table id, let it pass because I don't want to update it
                Else
                    'else, add the value
                    If Not IsNothing(collection.Item(dt.Columns.Item(colcount).ColumnName)) AndAlso
                            collection.Item(dt.Columns.Item(colcount).ColumnName) <> "" Then
                        Select Case dt.Columns(colcount).DataType
                            Case GetType(Boolean)
                                If collection.Item(dt.Columns(colcount).ColumnName).Contains("on") Then
                                    dr(dt.Columns(colcount).ColumnName) = True
                                Else
                                    dr(dt.Columns(colcount).ColumnName) = False
                                End If
                            Case GetType(DateTime)
                                Try
                                    dr(dt.Columns(colcount).ColumnName) = DateTime.Parse(collection.Item(dt.Columns(colcount).ColumnName))
                                Catch myex As FormatException
                                    dr.SetColumnError(colcount, "La colonne n'autorise pas cette valeur")
                                End Try
                            Case Else

                                If collection.Item(dt.Columns(colcount).ColumnName) = "NULL" Then
                                    dr(dt.Columns(colcount).ColumnName) = DBNull.Value
                                Else
                                    'like the id cannot be add because it's not null the idea neverwill be added because an
                                    ' error will occur due to the null value
                                    Try
                                        dr(dt.Columns(colcount).ColumnName) = collection.Item(dt.Columns(colcount).ColumnName)
                                    Catch constraintEx As ConstraintException
                                        dr.SetColumnError(colcount, "La colonne n'autorise pas les valeurs identiques")
                                    Catch myex As Exception
                                        dr.SetColumnError(colcount, "La colonne n'autorise pas cette valeur")
                                    End Try
                                End If


                        End Select
                    Else
                        If dr(dt.Columns(colcount).ColumnName).ToString = "" Then
                            If dt.Columns(colcount).AllowDBNull = False Then
                                If dr(dt.Columns(colcount).ColumnName).ToString = "" Then
                                    dr.SetColumnError(colcount, "La colonne n'autorise pas les valeurs vide")
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            If dr.HasErrors Then
                'Make a message to tell the admin that he missed something
                Dim message As String
                message = "Certains champs obligatoires(en rouge) sont vides :"
                Dim errors As DataColumn()
                errors = dr.GetColumnsInError
                For i = 0 To errors.Length - 1
                Next

                ViewData.Add("validation_error", message)
                ViewData.Add("error_column", errors)
                PutHashToViewData(Me.FillForeignTable())
                Session.Add("row" + t_datatablename, dr)
                Return View(collection)
            End If

            Try
                Dim lastid As Integer
                lastid = AddRow(dr)
                addLinkedTable(lastid, collection)
                ViewData.Add("Message", "La création a été complétée avec succès")
                Dim curname As String = ""
                If Controllername.ToLower <> t_datatablename.ToLower Then curname = t_datatablename
                If IsNothing(collection.Item("redirectto")) Then
                    Return RedirectToAction("Index" + curname)
                Else
                    Dim param() As String
                    param = collection.GetValue("redirectto").AttemptedValue.ToString.Split("|")
                    Return RedirectToAction(param(1), param(0))
                End If
            Catch ex As Exception
                Dim dxm As New BaseModel
                dxm.LogError(5, "CreateBase", ex.Message, ex.StackTrace)
                PutHashToViewData(Me.FillForeignTable())
                Session.Add("row" + t_datatablename, dr)
                Return View(collection)
            End Try
        End Function
        Public Overridable Function addLinkedTable(ByVal id As Integer, ByVal collection As FormCollection) As Integer
            Return 1
        End Function
        ' Make all the function needed to connect and process the paypal
        Public Function ConnectPaypalx() As Integer
            'Collect all the information to send to paypal
            Dim arHeaders As WebHeaderCollection = New WebHeaderCollection()
            arHeaders.Add("X-PAYPAL-SECURITY-USERID:" & "merchant-facilitator@shop.example")
            arHeaders.Add("X-PAYPAL-SECURITY-PASSWORD:" & "YOUR_API_PASSWORD")
            arHeaders.Add("X-PAYPAL-SECURITY-SIGNATURE:" & "YOUR_API_SIGNATURE")

            Dim postData As String = "business=" & System.Web.HttpUtility.UrlEncode("merchant-facilitator@shop.example")
            postData &= "&cmd=_xclick"
            postData &= "&paymentaction=authorization"
            postData &= "&custom=" & "34"
            postData &= "&amount=" & "7"
            postData &= "&item_name=" & "test_item"
            postData &= "&item_number=" & "34"
            postData &= "&quantity=" & "1"
            postData &= "&tax=" & "3"
            postData &= "&shipping=" & "0"
            postData &= "&local=" & "fr_CA"
            postData &= "&lc=" & "1"
            postData &= "&currency_code=" & "CAD"
            postData &= "&no_shipping=" & "1"
            postData &= "&rm=" & "2"

            Dim byteData() As Byte = System.Text.Encoding.UTF8.GetBytes(postData)
            Dim paypalPostString As String
            paypalPostString = "{"
            paypalPostString &= """invoice"": {"
            paypalPostString &= """requestEnvelope.errorLanguage"": ""en_US"", // Language used for errors"
            paypalPostString &= """merchantEmail"": ""jb-us-seller1%40paypal.com"","
            paypalPostString &= """payerEmail"": ""jbui-us-premier2%40paypal.com"","
            paypalPostString &= """currencyCode"": ""USD"","
            paypalPostString &= """items"": {"
            paypalPostString &= """name"": ""Banana+Leaf+--+001"","
            paypalPostString &= """description"": ""Banana+Leaf"","
            paypalPostString &= """quantity"": ""1"","
            paypalPostString &= """unitPrice"": ""1"","
            paypalPostString &= """taxName"": ""Tax1"","
            paypalPostString &= """taxRate"": ""10.25"""
            paypalPostString &= "},"
            paypalPostString &= """paymentTerms"": ""Net15"""
            paypalPostString &= "}"
            paypalPostString &= "}"
            Try
                ' sandbox address
                Dim address As New Uri("https://www.sandbox.paypal.com/cgi-bin/webscr")
                Dim request As HttpWebRequest = CType(WebRequest.Create(address), HttpWebRequest)
                request.Method = "POST"
                request.Headers = arHeaders

                request.ContentType = "application/x-www-form-urlencoded"
                request.CookieContainer = New Net.CookieContainer()
                request.ContentLength = postData.Length

                Dim datastream As Stream = request.GetRequestStream
                datastream.Write(byteData, 0, byteData.Length)
                Dim webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Dim stream1 As New IO.StreamReader(webResponse.GetResponseStream)
                Dim returnString As String = stream1.ReadToEnd

                Dim ss As String
                ss = "<form action=""https://www.sandbox.paypal.com/cgi-bin/webscr"" method=""POST"" target=""_blank"">"
                ss &= "<input type=""hidden"" name=""business"" value=""merchant-facilitator@shop.example"" />"
                ss &= "<input type=""hidden"" name=""cmd"" value=""_xclick"" />"
                ss &= "<input type=""hidden"" name=""paymentaction"" value=""authorization"" />"
                ss &= "<input type=""hidden"" name=""custom"" value=""34"" />"
                ss &= "<input type=""hidden"" name=""amount"" value=""7"" />"
                ss &= "<input type=""hidden"" name=""item_name"" value=""test_item"" />"
                ss &= "<input type=""hidden"" name=""item_number"" value=""34"" />"
                ss &= "<input type=""hidden"" name=""quantity"" value=""1"" />"
                ss &= "<input type=""hidden"" name=""tax"" value=""3"" />"
                ss &= "<input type=""hidden"" name=""shipping"" value=""0"" />"
                ss &= "<input type=""hidden"" name=""local"" value=""fr_CA"" />"
                ss &= "<input type=""hidden"" name=""lc"" value=""1"" />"
                ss &= "<input type=""hidden"" name=""currency_code"" value=""CAD"" />"
                ss &= "<input type=""hidden"" name=""no_shipping"" value=""1"" />"
                ss &= "<input type=""hidden"" name=""rm"" value=""2"" />"
                ss &= "<input type=""hidden"" name=""notify_url"" value=""http://coursehost.example/course/API/CheckPayment"" />"
                ss &= "<input type=""image"" height=""21"" style=""width:86;border:0px;"" "
                ss &= "src=""https://www.paypal.com/en_US/i/btn/btn_paynow_SM.gif"" border=""0"" name=""submit"""
                ss &= " alt=""PayPal - la solution de paiement en ligne la plus simple et la plus sécurisée !"">"
                ss &= "</form>"

                Response.Write(ss)
                datastream.Close()
                stream1.Close()
                webResponse.Close()
                Response.End()
            Catch e As Exception
                Console.WriteLine("Exception: " + e.ToString())
            End Try

            Return 1
        End Function
        Public Function MakePayment() As Integer
            Dim APIContext As PayPal.APIContext

            ' ### Api Context
            Dim AccessToken As String
            ' Pass in a `APIContext` object to authenticate 
            ' the call and to send a unique request id 
            ' (that ensures idempotency). The SDK generates
            ' a request id if you do not pass one explicitly. 
            Dim config As Dictionary(Of String, String) = New Dictionary(Of String, String)
            config.Add("mode", "sandbox")

            ' ### OAuthTokenCredential
            ' You can generate and use a valid access 
            ' token if you have a reference to 
            ' the `OAuthTokenCredential` class.
            ' You will then need pass in the `access_token` explicitly.
            ' For ease of use, you can ignore this step
            ' and let the SDK generate and manage
            ' your tokens implicitly.

            ' ### Access Token
            AccessToken = New PayPal.OAuthTokenCredential("YOUR_CLIENT_ID", "YOUR_CLIENT_SECRET", config).GetAccessToken()

            APIContext = New PayPal.APIContext(AccessToken) 'Pass the config dictionary which has mode information
            APIContext.Config = config


            ' Let's you specify a payment amount.
            Dim amount As PayPal.Api.Payments.Amount = New PayPal.Api.Payments.Amount()
            amount.currency = "USD"
            amount.total = "12"


            ' ###Transaction
            ' A transaction defines the contract of a
            ' payment - what is the payment for and who
            ' is fulfilling it. Transaction is created with
            ' a `Payee` and `Amount` types
            Dim transactionList As List(Of PayPal.Api.Payments.Transaction) = New List(Of PayPal.Api.Payments.Transaction)()
            Dim transaction As PayPal.Api.Payments.Transaction = New PayPal.Api.Payments.Transaction()
            transaction.description = "creating a payment"
            transaction.amount = amount
            transactionList.Add(transaction)


            ' ### Payer
            ' A resource representing a Payer that funds a payment
            Dim payer As PayPal.Api.Payments.Payer = New PayPal.Api.Payments.Payer()
            payer.payment_method = "paypal"

            ' ###Redirect URLS
            ' These URLs will determine how the user is redirected from PayPal once they have either approved or canceled the payment.
            Dim redirUrls As PayPal.Api.Payments.RedirectUrls = New PayPal.Api.Payments.RedirectUrls()
            redirUrls.cancel_url = "https://devtools-paypal.com/guide/pay_paypal/dotnet?cancel=true"
            redirUrls.return_url = "https://devtools-paypal.com/guide/pay_paypal/dotnet?success=true"

            ' ###Payment
            ' A Payment Resource; create one using
            ' the above types and intent as 'sale' or 'authorize'
            Dim payment As PayPal.Api.Payments.Payment = New PayPal.Api.Payments.Payment()
            payment.intent = "sale"
            payment.payer = payer
            payment.transactions = transactionList
            payment.redirect_urls = redirUrls

            ' Create a payment using a valid APIContext
            Dim createdPayment As PayPal.Api.Payments.Payment = payment.Create(APIContext)


            Return 1
        End Function
        Public Function NVP() As Integer
            Dim payment As New PayPal.Api.Payments.Sale()
            Dim links As New PayPal.Api.Payments.Links()

            Dim config As Dictionary(Of String, String) = New Dictionary(Of String, String)

            ' ## Service Call
            ' Initialize the service using cofiguration
            ' You can change the configuration programatically
            ' or configure it via configuration file or 
            ' using any key-value store
            Dim service As PayPal.APIService = New PayPal.APIService(config)


            ' Make a call to the service api
            Dim capturedetails As New PayPal.Api.Payments.Details
            Dim captureamount As New PayPal.Api.Payments.Details
            Return 1
        End Function
        '-------------------------------------------------------
        '--------------------------------------------------------
        'Management of Action able to generate a mail

        Function CreateCourseMail(ByVal Subject As String, ByVal Message As String, _
                                  ByVal COURSE_ID As Long) As Integer
            'this is the courseUpdate automated mail

            Dim cm As New CourseModel
            Dim myrow As coursedata.courseRow
            Dim Course_Name As String

            myrow = cm.GetCourseInfoDetail(COURSE_ID)
            Course_Name = myrow.COURSE_CODE.ToString + " " + CStr(myrow.COURSE_D_O_W) + " " + myrow.COURSE_START_HOUR.ToString

            Dim recipient As Collection
            recipient = GetMailRecipientForCourse(COURSE_ID)
            Subject = "Information concernant un cours auquel vous êtes inscrit : " + Course_Name
            Return CreateMail(Subject, Message, recipient)

        End Function
        Function CreateActionMail(ByVal Action As Integer, ByVal CLIENT_ID As Long) ' This is Email sender by action from user
            'mail sent to client when action done on their account

            Dim cm As New ClientModel
            Dim message As String
            Dim Subject As String
            Dim recipient As New Collection

            Subject = ""
            message = ""

            Select Case Action
                Case 1 'deactivation
                Case 2 'Activation
                Case 3 'Teacher Add New Session
            End Select
            recipient.Add(cm.GetClientInfoDetail(CLIENT_ID).CLIENT_EMAIL.ToString)
            Return CreateMail(Subject, message, recipient)
        End Function
        Function GetMailRecipientForCourse(ByVal COURSE_ID As Long) As Collection
            Dim cm As New ClientModel
            Dim CT As coursedata.clientDataTable
            Dim client As New Collection
            CT = cm.GetClientInscription(COURSE_ID)
            For i = 0 To CT.Rows.Count - 1 'Will add every address of every client in the course schedule
                client.Add(CT.Rows(i).Item(CT.CLIENT_EMAILColumn.ColumnName))
            Next
            Return client
        End Function
        Function CreateMail(ByVal Subject As String, ByVal Message As String, ByVal Recipient As Collection) As Integer

            Try

                Dim eMail As New MailMessage
                For i = 1 To Recipient.Count
                    eMail.To.Add(Recipient(i))
                Next
                eMail.From = New MailAddress("info@coursesite.example")
                If Subject = "Votre confirmation d'inscription" Then

                End If
                eMail.Subject = Subject
                eMail.Body = Message
                eMail.BodyEncoding = System.Text.Encoding.UTF8
                eMail.IsBodyHtml = True
                Dim sendclient As SmtpClient
                sendclient = New SmtpClient()
                Dim cred As New cred
                sendclient.Credentials = cred

                sendclient.Send(eMail)
            Catch ex1 As SmtpException
                Return 0
            Catch ex As Exception
            End Try
            Return 1
        End Function
        Function PutMailInDB() As Integer
            'Right now, mail can be acceded as emailmodel.gettemplate(id)
            'no need to be connected to the database to get them
            Return 1
        End Function
        Public Function GetMailInDB() As Integer
            Return 1
        End Function

        Function SendMail(ByVal eMail As System.Net.Mail.MailMessage) As Integer
            'Use this form for background activity like courseupdate (scheduled)
            'cannot transfer information directly to the user using this function
            'Version 1.03
            Try

                Dim client As New SmtpClient()
                Dim cred As New cred
                client.Credentials = cred
                client.Send(eMail)

            Catch ex As Exception
                Return 0
            End Try
            Return 1
        End Function

        Public Function dayofweekname(ByVal day As Integer) As String
            Select Case day
                Case 0
                    Return "Lundi"
                Case 1
                    Return "Mardi"
                Case 2
                    Return "Mercredi"
                Case 3
                    Return "Jeudi"
                Case 4
                    Return "Vendredi"
                Case 5
                    Return "Samedi"
                Case 6
                    Return "Dimanche"
                Case Else
                    Return ""
            End Select
        End Function

        Public Class cred : Implements ICredentialsByHost

            Function GetCredential(ByVal host As String, ByVal port As Integer, _
               ByVal authenticationType As String) As NetworkCredential _
               Implements ICredentialsByHost.GetCredential

                Dim nc As New NetworkCredential
                nc.UserName = "YOUR_SMTP_USER"
                nc.Password = "YOUR_SMTP_PASSWORD"

                'You can add logic here to Return a different
                'credential, based on the host, port, and/or
                'authentication type.

                Return nc
            End Function

        End Class

        '-  Class that handle 
        'A field name -> the fieldname in the table
        'a value        the value to seek for this field
        'a type 
        'a bolean to know if the filter is visible or not
        '              in a some instance of a search filter some filter must not be reset
        Public Class SearchFilter

            Public Elements As Collection

            Public Sub New()
                Elements = New Collection
            End Sub
            Public Sub ResetElement()
                Elements.Clear()
            End Sub
            Public Sub RemoveElement(ByVal Element As SearchFilterElement)
                If Elements.Contains(Element.FieldName) Then
                    Elements.Remove(Element.FieldName)
                End If
            End Sub
            Public Sub AddElement(ByVal Element As SearchFilterElement)
                RemoveElement(Element)
                Elements.Add(Element, Element.FieldName)
            End Sub
            Public Function ElementQuery(ByVal ElementName As String) As String
                ElementQuery = ""
                If Elements.Contains(ElementName) Then

                    ElementQuery = CType(Elements.Item(ElementName), SearchFilterElement).FilterValue.ToString
                End If
            End Function
            Public Function ElementValue(ByVal ElementName As String) As String
                ElementValue = ""
                If Elements.Contains(ElementName) Then

                    ElementValue = CType(Elements.Item(ElementName), SearchFilterElement).FilterValue.ToString
                End If
            End Function
            Public Function GetQuery() As String


                Dim searchf As SearchFilterElement
                Dim str As String
                GetQuery = " 1 = 1 "

                For Each searchf In Elements

                    GetQuery &= " AND " & "ISNULL(" & searchf.FieldName & ",'')"
                    Select Case searchf.ElementType
                        Case SearchFilterElement.enumElementType.EqualValue
                            Dim inValues() As String
                            inValues = searchf.FilterValue.Split(",")
                            For temp2 = 0 To inValues.Length - 1
                                inValues(temp2) = "'" & inValues(temp2).Trim.Replace("'", "''") & "'"
                            Next
                            GetQuery &= " IN (" & String.Join(",", inValues) & ") "
                        Case SearchFilterElement.enumElementType.NotEqualValue
                            GetQuery &= " <> '" & searchf.FilterValue.Replace("'", "''") & "' "
                        Case SearchFilterElement.enumElementType.LikeText
                            GetQuery &= " LIKE '%" & searchf.FilterValue.Replace("'", "''") & "%' "
                        Case SearchFilterElement.enumElementType.LikeMultipleValue
                            Dim listTitle() As String
                            listTitle = searchf.FilterValue.Split(",")
                            str = " LIKE "
                            For temp1 = 0 To listTitle.Length - 1
                                If listTitle(temp1) <> "" Then
                                    GetQuery &= str & " '%," & listTitle(temp1).Replace("'", "''") & ",%' "
                                    str = " AND " & searchf.FieldName & " LIKE "
                                End If
                            Next
                            If str = " LIKE " Then GetQuery &= " LIKE '%' "
                        Case SearchFilterElement.enumElementType.SmallerValue
                            GetQuery &= " > '" & searchf.FilterValue.Replace("'", "''") & "' "
                        Case SearchFilterElement.enumElementType.BiggerValue
                            GetQuery &= " < '" & searchf.FilterValue.Replace("'", "''") & "' "
                        Case SearchFilterElement.enumElementType.LikeTextExact
                            GetQuery &= " LIKE '" & searchf.FilterValue.Replace("'", "''") & "' "
                    End Select

                Next
            End Function
        End Class


        Public Class SearchFilterElement
            Public Enum enumElementType
                SmallerValue
                BiggerValue
                EqualValue
                NotEqualValue
                LikeText
                LikeTextExact
                LikeMultipleValue
            End Enum
            Public Property PermanentFilter As Boolean
            Public Property ElementType As enumElementType
            Public Property FilterValue As String
            Public Property FieldName As String
            Public Sub New(ByVal pFieldName As String, ByVal pFilterValue As String, ByVal pElementType As enumElementType, ByVal pPermanentFilter As Boolean)
                FieldName = pFieldName
                FilterValue = pFilterValue
                ElementType = pElementType
                PermanentFilter = pPermanentFilter
            End Sub


        End Class

        Class ShoppingCart
            Property CLIENT_INFO As coursedata.clientRow
            Public Property ITEM_LIST As Collection
            Public Property PointAdd As Integer
            Public Property PointCost As Integer
            Public Property TotalPointValue As Decimal
            Public Property TotalCartValue As Decimal
            Public Property IsProcessed As Boolean
            Function ShowInscriptionText() As String
                Dim cm As New CourseModel
                Dim Phrase As String = ""
                Dim total As Decimal = 0
                Try
                    For mycount = 1 To ITEM_LIST.Count
                        Dim CurShoppingItem As ShoppingItem
                        CurShoppingItem = ITEM_LIST(mycount)

                        Phrase &= "Session " & cm.GetSessionInfoDetail(CurShoppingItem.ITEM_INFO.SESSION_ID).SESSION_CODE.ToString & "<br />"

                        For subcount = 1 To CurShoppingItem.COURSE_LIST.Count
                            Dim c As coursedata.courseRow = CurShoppingItem.COURSE_LIST(subcount)

                            Phrase &= WeekdayName(c.COURSE_D_O_W + 1, False, FirstDayOfWeek.Monday) & " " _
                                      & Format(c.COURSE_START_HOUR.Hours, "00") _
                                      & " " & Format(c.COURSE_START_HOUR.Minutes, "00") _
                                      & " à  " & Format(c.COURSE_END_HOUR.Hours, "00") _
                                      & " " & Format(c.COURSE_END_HOUR.Minutes, "00") & "<br />"

                            Phrase &= "Lieux: " + cm.GetVenueInfoDetail(c.VENUE_ID).VENUE_CODE.ToString + "<br />"

                            Phrase &= "Cours:<br /> "
                            Phrase &= c.COURSE_CODE & "<br />"
                            Phrase &= "<br />"
                        Next
                        total += CurShoppingItem.ITEM_INFO.ITEM_PRICE
                    Next


                    Phrase &= "<br /><br />Sous-Total: " & Format(total, "0.00") & " $"
                    Phrase &= "<br />T.P.S.: " & Format(Convert.ToDouble(total) * 0.05, "0.00") & " $"
                    Phrase &= "<br />T.V.Q: " & Format(Convert.ToDouble(total) * 0.09975, "0.00") & " $"
                    Phrase &= "<br />Total : " & Format(Convert.ToDouble(total) + (Convert.ToDouble(total) * 0.05) + Convert.ToDouble(total) * 0.09975, "0.00") & " $"
                Catch ex As Exception
                    cm.LogError(5, "ShowInscriptionText", ex.Message, ex.StackTrace)
                End Try
                Return Phrase

            End Function

            Function GetCartFromInvoice(ByVal Invoice_id) As Integer
                ' This function is used to complete a cart from an existing invoice
                Dim im As New ItemModel
                Dim cm As New CourseModel
                Dim ACM As New AccountingModel


                Dim LIC As coursedata.l_item_clientDataTable
                Dim LCC As coursedata.l_course_clientDataTable
                Dim LSC As coursedata.l_schedule_clientDataTable
                Dim i, j, K As Integer


                LIC = im.GetL_Item_ClientByInvoiceId(CInt(Invoice_id))

                SetClientInfo(ACM.GetinvoiceInfoDetail(Invoice_id).CLIENT_ID)

                For i = 0 To LIC.Rows.Count - 1

                    AddItem(CLng(LIC.Rows(i).Item("ITEM_ID")))
                    LCC = cm.Getl_course_clientByItemClientId(CInt(LIC.Rows(i).Item("ITEM_CLIENT_ID")))
                    LSC = cm.Getl_schedule_clientByItemClientId(CInt(LIC.Rows(i).Item("ITEM_CLIENT_ID")))
                    For j = 0 To LCC.Rows.Count - 1
                        AddCourse(i, CLng(LCC.Rows(j).Item("COURSE_ID")))
                    Next
                    For K = 0 To LSC.Rows.Count - 1
                        AddSeance(i, CLng(LSC.Rows(K).Item("SCHEDULE_ID")))
                    Next
                Next

                IsProcessed = True
                Return 1

            End Function
            Public Function CreateCartFromInvoice(ByVal invoice_id As Long) As Integer
                ' invoice can be go in any direction but there will 
                ' always be only one way, you buy an item to get new courses
                Dim cm As New AccountingModel
                Dim invoice_info As coursedata.invoiceRow
                Dim im As New ItemModel

                invoice_info = cm.GetinvoiceInfoDetail(invoice_id)
                IsProcessed = True
                Return 1
            End Function

            Function AddItem(ByVal ITEM_ID As Long) As Integer
                'make conversion of item to shoppingitem and add that item to cart
                If IsProcessed Then
                    'already process, cannot be updated in any ways
                    Return 1
                End If

                Dim NewItem As BaseController.ShoppingItem
                NewItem = New BaseController.ShoppingItem(ITEM_ID)
                If NewItem.ITEM_INFO.IsCOURSE_IDNull Then
                    PointAdd += NewItem.ITEM_INFO.ITEM_POINT
                Else
                    PointCost += NewItem.ITEM_INFO.ITEM_POINT
                    If NewItem.ITEM_INFO.ITEM_POINT > 0 Then TotalPointValue += NewItem.ITEM_INFO.ITEM_PRICE
                End If
                TotalCartValue += NewItem.ITEM_INFO.ITEM_PRICE
                ITEM_LIST.Add(NewItem)
                Return 1
            End Function
            Function RemoveItem(ByVal Index As Integer) As Integer
                If IsProcessed Then
                    'already process, cannot be updated in any ways
                    Return 1
                End If
                Dim myShoppingItem As ShoppingItem
                myShoppingItem = ITEM_LIST(Index)
                If myShoppingItem.ITEM_INFO.IsCOURSE_IDNull Then
                    PointAdd -= myShoppingItem.ITEM_INFO.ITEM_POINT
                Else
                    PointCost -= myShoppingItem.ITEM_INFO.ITEM_POINT
                    If myShoppingItem.ITEM_INFO.ITEM_POINT > 0 Then TotalPointValue -= myShoppingItem.ITEM_INFO.ITEM_PRICE
                End If
                TotalCartValue -= myShoppingItem.ITEM_INFO.ITEM_PRICE
                ITEM_LIST.Remove(Index)
                Return 1
            End Function
            Function AddCourse(ByVal id As Long, ByVal COURSE_ID As Long) As Integer
                If IsProcessed Then
                    'already process, cannot be updated in any ways
                    Return 1
                End If

                CType(ITEM_LIST(id + 1), ShoppingItem).AddCourse(COURSE_ID)
                Return 1
            End Function
            Function AddSeance(ByVal id As Long, ByVal SCHEDULE_ID As Long) As Integer
                If IsProcessed Then
                    'already process, cannot be updated in any ways
                    Return 1
                End If
                CType(ITEM_LIST(id + 1), ShoppingItem).AddSeance(SCHEDULE_ID)
                Return 1
            End Function
            Function SetClientInfo(ByVal client_id As Integer) As Integer
                If IsProcessed Then
                    'already process, cannot be updated in any ways
                    Return 1
                End If
                Dim cm As New ClientModel
                CLIENT_INFO = cm.GetClientInfoDetail(client_id)
                Return 1
            End Function

            Sub New()
                ITEM_LIST = New Collection
                IsProcessed = False
            End Sub
        End Class

        Class ShoppingItem
            Public Property ITEM_INFO As coursedata.itemRow
            Public Property COURSE_LIST As Collection
            Public Property SEANCE_LIST As Collection

            Public Sub New(ByVal ITEM_ID As Long)
                Dim im As ItemModel
                COURSE_LIST = New Collection
                SEANCE_LIST = New Collection
                im = New ItemModel()
                ITEM_INFO = im.GetItemInfoDetail(ITEM_ID)
            End Sub
            'Course or seance
            ' I don't need date start or date end in this case.

            Function AddCourse(ByVal ID) As Integer
                Dim CM As CourseModel
                Dim MYCourseInfo As coursedata.courseRow
                CM = New CourseModel
                MYCourseInfo = CM.GetCourseInfoDetail(ID)
                COURSE_LIST.Add(MYCourseInfo, COURSE_LIST.Count)
                Return 1
            End Function

            Function AddSeance(ByVal ID) As Integer
                Dim CM As CourseModel
                Dim MYScheduleInfo As coursedata.scheduleRow

                CM = New CourseModel
                MYScheduleInfo = CM.GetScheduleInfoDetail(ID)
                SEANCE_LIST.Add(MYScheduleInfo, SEANCE_LIST.Count)
                Return 1
            End Function

        End Class

        Public Class InvoiceProcess
            Public INVOICE_INFO As coursedata.invoiceRow
            Public TRANSACTION_LIST As Collection

            Function AddTransaction(ByVal Method As MvcApplication.TransactionPaymentMethod, ByVal Amount As Single) As Integer
                Dim NT As New coursedata.transactionDataTable
                Dim CT As coursedata.transactionRow
                CT = NT.NewtransactionRow
                CT.CLIENT_ID = 0
                CT.INVOICE_ID = 0
                CT.TRANSACTION_LAST_MODIFICATION_DATE = Now
                CT.TRANSACTION_AMOUNT = 0
                CT.TRANSACTION_CONFIRMATION = 0
                CT.TRANSACTION_CREATION_DATE = Now
                CT.TRANSACTION_DATE = Now
                CT.TRANSACTION_PAYMENT_METHOD = Method
                CT.TRANSACTION_PAYMENT_STATUS = MvcApplication.TransactionPaymentStatus.Accepted


                Return 1
            End Function

        End Class
        Public Enum ErrorLogLevel
            [Error] = 1
        End Enum
        Public Enum SessionKey
            CourseFilter
            ClientFilter
            courseRow
            clientRow
        End Enum

        Public Class TransactionProcess

            Sub New()

            End Sub

        End Class
        Public Class SessionClass
            Sub New()

            End Sub
            Sub AddCourseFilter(ByVal Session As System.Web.HttpSessionStateBase, ByVal Value As Object, ByVal Key As String)

            End Sub
        End Class

    End Class

End Namespace
