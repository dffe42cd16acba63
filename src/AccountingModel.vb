' Data access for sites, invoices, transactions and accounting entries, plus the checkout that
' turns a shopping cart into a client invoice. Every typed table adapter here runs on the model's
' shared _con connection. Each Get method fills a fresh typed table, and each Detail method loads
' the whole table and finds one row by its key. The row-taking Add methods update a row in
' Modified state and otherwise insert a copy and return the id read back from the connection.
' Saving a transaction recomputes its invoice through UpdateInvoiceStatusFromTransactions, and
' ProcessInscription makes its inserts while a database transaction is open on the same
' connection.
Imports System.Collections.Generic
Imports System.Data.Odbc
Imports System.Web
Imports MySql.Data.MySqlClient
Imports CoursE.coursedata
Imports CoursE.coursedata.courseDataTable
Imports CoursE.coursedata.scheduleDataTable
Imports CoursE.coursedata.l_schedule_clientDataTable
Imports CoursE.coursedata.clientDataTable


Namespace CoursE
Public Class AccountingModel
    Inherits BaseModel
    ''' <summary>
    ''' Fills a new site table through the adapter on _con. The adapter opens the connection and
    ''' closes it again itself when it starts out closed.
    ''' </summary>
    Function GetSiteInfo() As coursedata.siteDataTable
        Dim dt As New coursedata.siteDataTable
        Dim Ta As New coursedataTableAdapters.siteTableAdapter
        Ta.Connection = _con
        dt = Ta.GetData
        Return dt
    End Function

    ''' <summary>
    ''' Loads every site, then finds one by primary key, so the cost grows with the table. An
    ''' unknown id returns Nothing rather than throwing.
    ''' </summary>
    Function GetSiteInfoDetail(ByVal id As Integer) As coursedata.siteRow
        Dim dt As coursedata.siteDataTable
        dt = GetSiteInfo()
        Return (dt.FindBySITE_ID(id))
    End Function
    ''' <summary>
    ''' Saves a site row and returns its id. A Modified row is updated in place and its own SITE_ID
    ''' is returned. A row in any other state (detached, added or unchanged) goes down the insert
    ''' path, and the id comes from last_insert_id().
    ''' </summary>
    Function AddSite(ByVal dr As coursedata.siteRow) As Integer
        Dim dt As New coursedata.siteDataTable
        Dim Ta As New coursedataTableAdapters.siteTableAdapter
        Dim Result As Integer
        Ta.Connection = _con

        ' Records whether the connection was closed on entry, so the Finally closes only what this
        ' call opened. A caller that already holds it open, such as ProcessInscription, finds it
        ' still open afterwards.
        Dim wasClosed As Boolean = _con.State = ConnectionState.Closed
        Try
            If dr.RowState = DataRowState.Modified Then
                Result = Ta.Update(dr)
                ' Update returns the count of affected rows, which is replaced here by the row's
                ' key.
                Result = dr.SITE_ID

            Else
                If _con.State = ConnectionState.Closed Then
                    _con.Open()
                End If
                ' LoadDataRow with False adds the values to a fresh table as a row in Added state,
                ' so Update issues an INSERT even when dr is detached or belongs to another table.
                dt.LoadDataRow(dr.ItemArray, False)
                Result = Ta.Update(dt)
                ' Charge Id auto increment from database to table if insert
                Dim mcmd As New MySqlCommand("SELECT last_insert_id()", _con)
                ' Opened before Update, so the adapter leaves it open. last_insert_id() is kept
                ' per connection, so it must run on _con, where the insert happened.

                Result = mcmd.ExecuteScalar()
            End If
            Return Result

        Catch My_ex As MySql.Data.MySqlClient.MySqlException
            Throw My_ex

        Catch ex As Exception
            Throw ex
        Finally
            If wasClosed Then _con.Close()
        End Try
    End Function
#Region "Invoice"
    Function GetInvoiceInfo() As coursedata.invoiceDataTable
        Dim dt As New coursedata.invoiceDataTable
        Dim Ta As New coursedataTableAdapters.invoiceTableAdapter
        Ta.Connection = _con
        dt = Ta.GetData
        Return dt
    End Function
    Function GetinvoiceByClientId(ByVal id As Integer) As coursedata.invoiceDataTable
        Dim dt As New coursedata.invoiceDataTable
        Dim Ta As New coursedataTableAdapters.invoiceTableAdapter
        Ta.Connection = _con
        dt = Ta.GetDataByClientId(id)
        Return dt
    End Function
    Function GetinvoiceInfoDetail(ByVal id As Integer) As coursedata.invoiceRow
        Dim dt As coursedata.invoiceDataTable
        dt = GetInvoiceInfo()
        Return (dt.FindByINVOICE_ID(id))
    End Function
    ''' <summary>
    ''' Uses the same save pattern as AddSite, for invoice rows. ProcessInscription and
    ''' UpdateInvoiceStatusFromTransactions both load an invoice, change it and rely on the Modified
    ''' branch to rewrite it.
    ''' </summary>
    Function Addinvoice(ByVal dr As coursedata.invoiceRow) As Integer
        Dim dt As New coursedata.invoiceDataTable
        Dim Ta As New coursedataTableAdapters.invoiceTableAdapter
        Dim Result As Integer
        Ta.Connection = _con

        Dim wasClosed As Boolean = _con.State = ConnectionState.Closed
        Try
            If dr.RowState = DataRowState.Modified Then
                Result = Ta.Update(dr)
                Result = dr.INVOICE_ID

            Else
                If _con.State = ConnectionState.Closed Then
                    _con.Open()
                End If
                dt.LoadDataRow(dr.ItemArray, False)
                Result = Ta.Update(dt)
                ' Charge Id auto increment from database to table if insert
                Dim mcmd As New MySqlCommand("SELECT last_insert_id()", _con)

                ' Yields the invoice id just generated. ProcessInscription uses it to build the
                ' invoice number and to link the cart items.
                Result = mcmd.ExecuteScalar()
            End If
            Return Result

        Catch My_ex As MySql.Data.MySqlClient.MySqlException
            Throw My_ex

        Catch ex As Exception
            Throw ex
        Finally
            If wasClosed Then _con.Close()
        End Try
    End Function
#End Region


#Region "Transaction"
    Function GettransactionInfo() As coursedata.transactionDataTable
        Dim dt As New coursedata.transactionDataTable
        Dim Ta As New coursedataTableAdapters.transactionTableAdapter
        Ta.Connection = _con
        dt = Ta.GetData
        Return dt
    End Function
    Function GettransactionByDate(ByVal DateTrans As DateTime) As coursedata.transactionDataTable
        Dim dt As New coursedata.transactionDataTable
        Dim Ta As New coursedataTableAdapters.transactionTableAdapter
        Ta.Connection = _con
        dt = Ta.GetDataByDate(DateTrans)
        Return dt
    End Function
    Function GettransactionInfoDetail(ByVal id As Integer) As coursedata.transactionRow
        Dim dt As coursedata.transactionDataTable
        dt = GettransactionInfo()
        Return (dt.FindByTRANSACTION_ID(id))
    End Function

    ''' <summary>
    ''' Gathers every transaction of one invoice, which is the input to the invoice recompute.
    ''' </summary>
    Function GettransactionByInvoice(ByVal id As Integer) As coursedata.transactionDataTable
        Dim dt As New coursedata.transactionDataTable
        Dim Ta As New coursedataTableAdapters.transactionTableAdapter
        Ta.Connection = _con
        dt = Ta.GetDataByInvoiceId(id)
        Return dt
    End Function
    ''' <summary>
    ''' Saves a transaction, then recomputes its invoice on every path, so the invoice's taxes,
    ''' total and status follow each payment, change or cancellation.
    ''' </summary>
    Function Addtransaction(ByVal dr As coursedata.transactionRow) As Integer
        Dim dt As New coursedata.transactionDataTable
        Dim Ta As New coursedataTableAdapters.transactionTableAdapter
        Dim Result As Integer
        Ta.Connection = _con
        Dim wasClosed As Boolean = _con.State = ConnectionState.Closed
        Try
            If dr.RowState = DataRowState.Modified Then
                ' Stamps the modification time before the update, so the new time is saved
                ' together with the change.
                dr.TRANSACTION_LAST_MODIFICATION_DATE = Now()
                Result = Ta.Update(dr)
                Result = dr.TRANSACTION_ID
                ' When a point or cash-discount transaction has just become Canceled, its id is
                ' passed so the taxes are recomputed without it. The general call below no longer
                ' counts it. With no other discount left, that call would skip the tax step and
                ' keep the old discounted taxes.
                If dr.TRANSACTION_PAYMENT_STATUS = MvcApplication.TransactionPaymentStatus.Canceled Then
                    If dr.TRANSACTION_PAYMENT_METHOD = MvcApplication.TransactionPaymentMethod.Point Or dr.TRANSACTION_PAYMENT_METHOD = MvcApplication.TransactionPaymentMethod.DiscountCash Then
                        UpdateInvoiceStatusFromTransactions(dr.INVOICE_ID, dr.TRANSACTION_ID)
                    End If
                End If


            Else
                If _con.State = ConnectionState.Closed Then
                    _con.Open()
                End If
                dt.LoadDataRow(dr.ItemArray, False)
                Result = Ta.Update(dt)
                ' Charge Id auto increment from database to table if insert
                Dim mcmd As New MySqlCommand("SELECT last_insert_id()", _con)

                Result = mcmd.ExecuteScalar()
            End If


            ' Runs after both branches and takes INVOICE_ID from the caller's row. A failure
            ' inside it is logged there, then logged again by the Catch below.
            UpdateInvoiceStatusFromTransactions(dr.INVOICE_ID)
            Return Result

        Catch My_ex As MySql.Data.MySqlClient.MySqlException
            LogError(BaseController.ErrorLogLevel.Error, "AddTransaction", My_ex.Message, My_ex.StackTrace)
            Throw My_ex

        Catch ex As Exception
            LogError(BaseController.ErrorLogLevel.Error, "AddTransaction", ex.Message, ex.StackTrace)
            Throw ex
        Finally
            If wasClosed Then _con.Close()
        End Try
    End Function
#End Region

#Region "ACCOUNTING"
    ''' <summary>
    ''' Recomputes one invoice from its transactions and saves it; returns 1. Point and DiscountCash
    ''' amounts lower the taxed base and the total, and all other methods count as payment. Canceled transactions
    ''' are skipped, except that TransCancelled, when it is a point or cash-discount one, forces the
    ''' taxes to be recomputed even if no discount remains. An unknown Invoice_Id leaves dr as
    ''' Nothing, so the method always throws, logs and rethrows.
    ''' </summary>
    Function UpdateInvoiceStatusFromTransactions(ByVal Invoice_Id As Long, Optional ByVal TransCancelled As Long = -1) As Integer
        Dim dt As coursedata.transactionDataTable
        dt = GettransactionByInvoice(Invoice_Id)
        Dim dr As coursedata.invoiceRow
        ' Both lookups run outside the Try. An unknown id gives Nothing here, and the first access
        ' to dr inside the Try then fails.
        dr = GetinvoiceInfoDetail(Invoice_Id)
        Dim CancelItem As Boolean = False
        Try
            Dim CancelledTotal As Decimal = 0
            Dim PaidTotal As Decimal = 0
            ' Example: active transactions of 20 in DiscountCash, 50 in Cash and 30 by Check give
            ' a CancelledTotal of 20 and a PaidTotal of 80.
            For i As Integer = 0 To dt.Rows.Count - 1
                Dim drTrans As coursedata.transactionRow = dt.Rows(i)
                If drTrans.TRANSACTION_PAYMENT_STATUS <> MvcApplication.TransactionPaymentStatus.Canceled Then
                    Select Case drTrans.TRANSACTION_PAYMENT_METHOD
                        Case MvcApplication.TransactionPaymentMethod.Point, MvcApplication.TransactionPaymentMethod.DiscountCash
                            CancelledTotal = CancelledTotal + drTrans.TRANSACTION_AMOUNT
                        Case Else
                            PaidTotal = PaidTotal + drTrans.TRANSACTION_AMOUNT
                    End Select
                Else
                    ' Only the transaction named by TransCancelled can set CancelItem, and only if
                    ' it is a Point or DiscountCash one.
                    If drTrans.TRANSACTION_ID = TransCancelled Then
                        Select Case drTrans.TRANSACTION_PAYMENT_METHOD
                            Case MvcApplication.TransactionPaymentMethod.Point, MvcApplication.TransactionPaymentMethod.DiscountCash
                                CancelItem = True
                        End Select
                    End If
                End If
            Next

            ' With no active discount and no discount just canceled, the stored taxes and total
            ' are kept as they are.
            If CancelledTotal <> 0 Or CancelItem Then
                dr.INVOICE_LAST_MODIFICATION_DATE = Now()
                ' Rates are 5% and 9.975% on the subtotal less discounts. Example: subtotal 100
                ' with 20 in discounts gives 4.00 and 7.98, and a total of 80 + 4.00 + 7.98 =
                ' 91.98.
                dr.INVOICE_TAX_1 = (dr.INVOICE_SUBTOTAL - CancelledTotal) * 0.05
                dr.INVOICE_TAX_2 = (dr.INVOICE_SUBTOTAL - CancelledTotal) * 0.09975
                ' Only the total is rounded to cents, away from zero, and the taxes keep full
                ' precision. Example: subtotal 100 with no discount gives taxes of 5 and 9.975,
                ' and a total of 114.975 that rounds to 114.98.
                dr.INVOICE_TOTAL = Math.Round(dr.INVOICE_SUBTOTAL - CancelledTotal + dr.INVOICE_TAX_1 + dr.INVOICE_TAX_2, 2, MidpointRounding.AwayFromZero)
            End If


            ' Status compares exact amounts. Paid equal to the total gives Paid, and nothing paid
            ' gives NotPaid. Any other amount gives Partially, whether it is a cent short or above
            ' the total. A zero total with nothing paid counts as Paid, because the first test
            ' wins.
            If PaidTotal = dr.INVOICE_TOTAL Then
                dr.INVOICE_STATUS = MvcApplication.InvoiceStatus.Paid
            ElseIf PaidTotal = 0 Then
                dr.INVOICE_STATUS = MvcApplication.InvoiceStatus.NotPaid
            Else
                dr.INVOICE_STATUS = MvcApplication.InvoiceStatus.Partially
            End If
            ' The row comes from a fill, so once its fields are set Addinvoice takes the update
            ' branch for it.
            Addinvoice(dr)


            Return 1
        Catch ex As Exception
            LogError(BaseController.ErrorLogLevel.Error, "UpdateInvoice", ex.Message, ex.StackTrace)
            Throw ex
        End Try

    End Function
    Function GetAccountingInfo() As coursedata.ACCOUNTINGDataTable
        Dim dt As New coursedata.ACCOUNTINGDataTable
        Dim Ta As New coursedataTableAdapters.ACCOUNTINGTableAdapter
        Ta.Connection = _con
        dt = Ta.GetData
        Return dt
    End Function
    Function GetAccountingInfoDetail(ByVal id As Integer) As coursedata.ACCOUNTINGRow
        Dim dt As coursedata.ACCOUNTINGDataTable
        dt = GetAccountingInfo()
        Return (dt.FindByACCOUNTING_ID(id))
    End Function
    ''' <summary>
    ''' Uses the same save pattern as AddSite. It returns ACCOUNTING_ID for updates and the
    ''' generated id for inserts.
    ''' </summary>
    Function AddAccounting(ByVal dr As coursedata.ACCOUNTINGRow) As Integer
        Dim dt As New coursedata.ACCOUNTINGDataTable
        Dim Ta As New coursedataTableAdapters.ACCOUNTINGTableAdapter
        Dim Result As Integer
        Ta.Connection = _con

        Dim wasClosed As Boolean = _con.State = ConnectionState.Closed
        Try
            If dr.RowState = DataRowState.Modified Then
                Result = Ta.Update(dr)
                Result = dr.ACCOUNTING_ID

            Else
                If _con.State = ConnectionState.Closed Then
                    _con.Open()
                End If
                dt.LoadDataRow(dr.ItemArray, False)
                Result = Ta.Update(dt)
                ' Charge Id auto increment from database to table if insert
                Dim mcmd As New MySqlCommand("SELECT last_insert_id()", _con)

                Result = mcmd.ExecuteScalar()
            End If
            Return Result

        Catch My_ex As MySql.Data.MySqlClient.MySqlException
            Throw My_ex

        Catch ex As Exception
            Throw ex
        Finally
            If wasClosed Then _con.Close()
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Turns a cart into a client invoice. It registers each item, course and schedule for the
    ''' client, spends points on eligible items, and writes back the point balance. It then saves
    ''' the invoice with its number and links the item rows to it. Any exception is logged and
    ''' rolled back, and -1 is returned instead of throwing.
    ''' </summary>
    Function ProcessInscription(ByVal cart As BaseController.ShoppingCart) As Integer
        Dim ClientId As Long = cart.CLIENT_INFO.CLIENT_ID
        Dim Cm As New CourseModel(_con)
        Dim clientM As New ClientModel(_con)
        Dim itemM As New ItemModel(_con)
        Dim dt As New coursedata.invoiceDataTable
        Dim dr As coursedata.invoiceRow
        dr = dt.NewinvoiceRow()
        Dim listId As New Collection
        Dim Invoice_Id As Integer
        Dim Client As coursedata.clientRow
        Dim Item_Client_Id As Long
        ' Read before the connection is opened and the transaction begun.
        Client = clientM.GetClientInfoDetail(ClientId)
        ' Open fails on a connection that is already open, so _con must be closed on entry. From
        ' here on the nested Add calls find it open and leave it open.
        _con.Open()
        Dim myTrans As MySqlTransaction
        myTrans = _con.BeginTransaction()

        Try

            Dim Total_Point As Integer
            ' Spendable points are the client's balance plus the points the cart adds. For
            ' example, 10 held and 5 added gives 15.
            Total_Point = Client.CLIENT_POINT + cart.PointAdd

            dr.CLIENT_ID = ClientId
            dr.INVOICE_CREATION_DATE = Now()
            dr.INVOICE_LAST_MODIFICATION_DATE = dr.INVOICE_CREATION_DATE
            dr.INVOICE_DATE = dr.INVOICE_CREATION_DATE


            ' Left empty until the insert yields an id to build the number from.
            dr.INVOICE_NUMBER = ""
            dr.INVOICE_REBATE_AMOUNT = 0
            dr.INVOICE_REBATE_TYPE = MvcApplication.InvoiceRebateType.NotDef
            dr.INVOICE_STATUS = MvcApplication.InvoiceStatus.NotPaid
            dr.INVOICE_SUBTOTAL = 0
            dr.INVOICE_POINT = 0

            For i As Integer = 1 To cart.ITEM_LIST.Count
                Dim item As BaseController.ShoppingItem
                item = cart.ITEM_LIST.Item(i)
                Dim itemInfo As coursedata.itemRow = itemM.GetItemInfoDetail(item.ITEM_INFO.ITEM_ID)
                ' An item is paid in points only if it is tied to a course, has a point price and
                ' the running balance covers it. With 15 points, an 8-point item leaves 7 and adds
                ' 8 to INVOICE_POINT. A second 8-point item then goes on the subtotal at its money
                ' price.
                If Not itemInfo.IsCOURSE_IDNull AndAlso itemInfo.ITEM_POINT > 0 Then
                    If Total_Point >= itemInfo.ITEM_POINT Then
                        Total_Point = Total_Point - itemInfo.ITEM_POINT
                        dr.INVOICE_POINT = dr.INVOICE_POINT + itemInfo.ITEM_POINT
                    Else
                        dr.INVOICE_SUBTOTAL = dr.INVOICE_SUBTOTAL + itemInfo.ITEM_PRICE
                    End If
                Else
                    dr.INVOICE_SUBTOTAL = dr.INVOICE_SUBTOTAL + itemInfo.ITEM_PRICE
                End If

                Dim l_item_clientTable As New coursedata.l_item_clientDataTable
                Dim l_item_clientRow As coursedata.l_item_clientRow
                l_item_clientRow = l_item_clientTable.Newl_item_clientRow

                l_item_clientRow.CLIENT_ID = ClientId
                l_item_clientRow.ITEM_ID = itemInfo.ITEM_ID
                ' The invoice does not exist yet, so the link is saved without one. Its id is kept
                ' in listId so the invoice can be attached at the end.
                l_item_clientRow.SetINVOICE_IDNull()
                l_item_clientRow.SetEXPIRE_DATENull()
                Item_Client_Id = itemM.AddL_Item_Client(l_item_clientRow)
                listId.Add(Item_Client_Id)
                'Add course list to client
                For j As Integer = 1 To item.COURSE_LIST.Count
                    Dim course As coursedata.courseRow
                    course = item.COURSE_LIST.Item(j)
                    Dim l_course_clientTable As New coursedata.l_course_clientDataTable
                    Dim l_course_clientRow As coursedata.l_course_clientRow
                    l_course_clientRow = l_course_clientTable.Newl_course_clientRow
                    l_course_clientRow.CLIENT_ID = ClientId
                    l_course_clientRow.COURSE_ID = course.COURSE_ID
                    l_course_clientRow.COURSE_CLIENT_LAST_MODIFICATION_DATE = Now()
                    l_course_clientRow.INSCRIPTION_STATUS = MvcApplication.ScheduleClientStatus.Registered
                    l_course_clientRow.ITEM_CLIENT_ID = Item_Client_Id
                    clientM.Addl_course_client(l_course_clientRow)
                    l_course_clientTable.Clear()
                    l_course_clientTable = Nothing
                Next
                'then Add Schedule list to client
                For j As Integer = 1 To item.SEANCE_LIST.Count
                    Dim schedule As coursedata.scheduleRow
                    schedule = item.SEANCE_LIST.Item(j)

                    Dim l_schedule_clientTable As New coursedata.l_schedule_clientDataTable
                    Dim l_schedule_clientRow As coursedata.l_schedule_clientRow
                    l_schedule_clientRow = l_schedule_clientTable.Newl_schedule_clientRow
                    l_schedule_clientRow.CLIENT_ID = ClientId
                    ' Schedules bought through the cart are recorded as manual registrations.
                    l_schedule_clientRow.SCHEDULE_CLIENT_TYPE = MvcApplication.ScheduleClientType.RegisteredManual
                    l_schedule_clientRow.SCHEDULE_CLIENT_STATUS = MvcApplication.ScheduleClientStatus.Registered
                    l_schedule_clientRow.SCHEDULE_CLIENT_LAST_MODIFICATION_DATE = Now()
                    l_schedule_clientRow.SCHEDULE_ID = schedule.SCHEDULE_ID
                    l_schedule_clientRow.ITEM_CLIENT_ID = Item_Client_Id
                    clientM.Addl_schedule_client(l_schedule_clientRow)
                    l_schedule_clientTable.Clear()
                    l_schedule_clientTable = Nothing
                Next
            Next


            ' The rebate is set to 0 above, so the taxes fall on the whole money subtotal. The
            ' total here is not rounded: a subtotal of 100 stores 114.975.
            dr.INVOICE_TAX_1 = (dr.INVOICE_SUBTOTAL - dr.INVOICE_REBATE_AMOUNT) * 0.05
            dr.INVOICE_TAX_2 = (dr.INVOICE_SUBTOTAL - dr.INVOICE_REBATE_AMOUNT) * 0.09975
            dr.INVOICE_TOTAL = dr.INVOICE_SUBTOTAL - dr.INVOICE_REBATE_AMOUNT + dr.INVOICE_TAX_1 + dr.INVOICE_TAX_2
            ' An invoice covered entirely by points has a zero total and is marked Paid at once.
            If dr.INVOICE_TOTAL = 0 Then
                dr.INVOICE_STATUS = MvcApplication.InvoiceStatus.Paid
            Else
                dr.INVOICE_STATUS = MvcApplication.InvoiceStatus.NotPaid
            End If

            ' Writes back the balance left after the point purchases.
            Client.CLIENT_POINT = Total_Point
            clientM.AddClient(Client)


            ' Inserts first to get the id, then reloads the row in Unchanged state. Setting the
            ' number makes it Modified, so the second Addinvoice updates this invoice instead of
            ' inserting another one.
            Invoice_Id = Addinvoice(dr)
            dr = GetinvoiceInfoDetail(Invoice_Id)
            ' The number is a two-digit year, two-digit month and day, a dash, then the id. For
            ' example, id 57 gives six digits followed by -57.
            dr.INVOICE_NUMBER = Now.Year.ToString.Substring(2, 2) & Format(Now.Month, "00") & Format(Now.Day, "00") & "-" & Invoice_Id
            Addinvoice(dr)

            ' listId is a 1-based Collection, which is why the loop runs from 1 to Count.
            For j As Integer = 1 To listId.Count
                itemM.UpdateL_Item_Client_Invoice(listId(j), Invoice_Id)
            Next

            myTrans.Commit()
            Return Invoice_Id
        Catch ex As Exception
            LogError(BaseController.ErrorLogLevel.Error, "ProcessInscription", ex.Message, ex.StackTrace)
            myTrans.Rollback()
            Return -1
        Finally
            ' Closes on every path, since this method opened the connection itself.
            _con.Close()
        End Try
    End Function

    Function ProcessInvoice(ByVal invoice_id As Long, ByVal InvoiceProcess As BaseController.InvoiceProcess) As Integer
        Dim dt As New coursedata.transactionDataTable
        Dim dr As coursedata.transactionRow
        dr = dt.NewtransactionRow()


        For i As Integer = 1 To InvoiceProcess.TRANSACTION_LIST.Count


        Next


        Return 1

    End Function
    Function Addtransaction(ByVal invoice_id As Long, ByVal transac As BaseController.InvoiceProcess) As Integer

        Return 1
    End Function

    Public Sub New()
    End Sub
    ''' <summary>
    ''' Lets ProcessInscription's sub-models and other callers work on one connection object and its
    ''' open state.
    ''' </summary>
    Public Sub New(ByVal connection As MySqlConnection)
        MyBase.New(connection)
    End Sub
End Class
End Namespace
