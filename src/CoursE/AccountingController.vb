Imports System.Web.Mvc

Namespace CoursE.CoursE

    ''' <summary>
    ''' Serves list, detail and create pages for accounting, site and transaction records through
    ''' AccountingModel. Each guarded action calls RefuseAccess first and sends the user to the
    ''' login page when it returns True. GET actions place tables or rows in ViewData, and some
    ''' detail actions also place them in Session. POST create actions hand the form and an empty
    ''' typed table to the inherited CreateBase.
    ''' </summary>
    Public Class AccountingController
        Inherits BaseController

        '
        ' GET: /CoursE/Accounting/

        Function Index() As ActionResult
            ' Checked before any model call, so a refused user never triggers a database read.
            If RefuseAccess(Nothing) Then
                Return RedirectToAction("Index", "Login")
            End If

            Dim AccountingModel As New AccountingModel
            Dim table As coursedata.ACCOUNTINGDataTable
            table = AccountingModel.GetAccountingInfo

            ' The view reads the table under the key "tableAccounting".
            ViewData.Add("tableAccounting", table)

            Return View()
        End Function

        '
        ' GET: /CoursE/Accounting/Details/5

        Function Details(ByVal id As Integer) As ActionResult
            If RefuseAccess(Nothing) Then
                Return RedirectToAction("Index", "Login")
            End If

            Dim AccountingModel As New AccountingModel
            Dim row As coursedata.ACCOUNTINGRow
            row = AccountingModel.GetAccountingInfoDetail(id)

            ' The row is stored in Session, where it outlives this request, and in ViewData for
            ' the current view.
            Session.Remove("rowaccounting")
            Session.Add("rowaccounting", row)
            ViewData.Add("rowaccounting", row)

            Return View()
        End Function

        '
        ' GET: /CoursE/Accounting/Create

        Function Create() As ActionResult
            If RefuseAccess(Nothing) Then
                Return RedirectToAction("Index", "Login")
            End If

            ' The empty table only supplies a detached row with the ACCOUNTING schema for the
            ' blank form.
            Dim table As New coursedata.ACCOUNTINGDataTable

            ' Clears the key so that a row stored by an earlier Details call does not remain there
            ' during creation.
            Session.Remove("rowaccounting")
            ViewData.Add("rowaccounting", table.NewACCOUNTINGRow)

            ' FillForeignTable in this class returns an empty Hashtable.
            PutHashToViewData(FillForeignTable)

            Return View()
        End Function

        '
        ' POST: /CoursE/Accounting/Create

        <HttpPost()> _
        Function Create(ByVal collection As FormCollection) As ActionResult
            If RefuseAccess(Nothing) Then
                Return RedirectToAction("Index", "Login")
            End If

            ' AddRow below chooses the model method by a row's table name, so the table type
            ' passed here decides which add method handles a row built from it.
            Dim table As New coursedata.ACCOUNTINGDataTable
            Return CreateBase(collection, table)
        End Function

        '
        ' GET: /CoursE/Accounting/Edit/5

        Function Edit(ByVal id As Integer) As ActionResult
            ' Edit and Delete are unguarded scaffolding: the GET returns the view and the POST
            ' ignores the form and redirects to Index.
            Return View()
        End Function

        '
        ' POST: /CoursE/Accounting/Edit/5

        <HttpPost()> _
        Function Edit(ByVal id As Integer, ByVal collection As FormCollection) As ActionResult
            Try
                Return RedirectToAction("Index")
            Catch
                Return View()
            End Try
        End Function

        '
        ' GET: /CoursE/Accounting/Delete/5

        Function Delete(ByVal id As Integer) As ActionResult
            Return View()
        End Function

        '
        ' POST: /CoursE/Accounting/Delete/5

        <HttpPost()> _
        Function Delete(ByVal id As Integer, ByVal collection As FormCollection) As ActionResult
            Try
                Return RedirectToAction("Index")
            Catch
                Return View()
            End Try
        End Function

        '
        ' GET: /CoursE/Accounting/IndexSite

        Function IndexSite() As ActionResult
            If RefuseAccess(Nothing) Then
                Return RedirectToAction("Index", "Login")
            End If

            Dim AccountingModel As New AccountingModel
            Dim table As coursedata.siteDataTable
            table = AccountingModel.GetSiteInfo

            ViewData.Add("tableSite", table)

            Return View()
        End Function

        '
        ' GET: /CoursE/Accounting/DetailsSite/5

        Function DetailsSite(ByVal id As Integer) As ActionResult
            If RefuseAccess(Nothing) Then
                Return RedirectToAction("Index", "Login")
            End If

            Dim AccountingModel As New AccountingModel
            Dim row As coursedata.siteRow
            row = AccountingModel.GetSiteInfoDetail(id)

            Session.Remove("rowsite")
            Session.Add("rowsite", row)
            ViewData.Add("rowsite", row)

            Return View()
        End Function

        '
        ' GET: /CoursE/Accounting/CreateSite

        Function CreateSite() As ActionResult
            If RefuseAccess(Nothing) Then
                Return RedirectToAction("Index", "Login")
            End If

            Session.Remove("rowsite")
            Dim table As New coursedata.siteDataTable
            ' Setting the column default makes the row from NewsiteRow start with SITE_ACTIVE =
            ' True.
            table.SITE_ACTIVEColumn.DefaultValue = True
            ViewData.Add("rowsite", table.NewsiteRow)

            Return View()
        End Function

        '
        ' POST: /CoursE/Accounting/CreateSite

        <HttpPost()> _
        Function CreateSite(ByVal collection As FormCollection) As ActionResult
            If RefuseAccess(Nothing) Then
                Return RedirectToAction("Index", "Login")
            End If

            Dim table As New coursedata.siteDataTable
            Return CreateBase(collection, table)
        End Function

        '
        ' GET: /CoursE/Accounting/IndexTransaction

        Function IndexTransaction() As ActionResult
            If RefuseAccess(Nothing) Then
                Return RedirectToAction("Index", "Login")
            End If

            Dim AccountingModel As New AccountingModel
            Dim table As coursedata.transactionDataTable
            table = AccountingModel.GettransactionInfo

            ViewData.Add("tableTransaction", table)

            Return View()
        End Function

        '
        ' GET: /CoursE/Accounting/DetailsTransaction/5

        Function DetailsTransaction(ByVal id As Integer) As ActionResult
            If RefuseAccess(Nothing) Then
                Return RedirectToAction("Index", "Login")
            End If

            Dim AccountingModel As New AccountingModel
            Dim row As coursedata.transactionRow
            row = AccountingModel.GettransactionInfoDetail(id)

            ' Unlike the accounting and site details, the transaction row goes only to ViewData
            ' and not to Session.
            ViewData.Add("rowtransaction", row)

            Return View()
        End Function

        '
        ' GET: /CoursE/Accounting/CreateTransaction

        Function CreateTransaction() As ActionResult
            If RefuseAccess(Nothing) Then
                Return RedirectToAction("Index", "Login")
            End If

            ' Unlike Create and CreateSite, no blank row is placed in ViewData here.
            Return View()
        End Function

        '
        ' POST: /CoursE/Accounting/CreateTransaction

        <HttpPost()> _
        Function CreateTransaction(ByVal collection As FormCollection) As ActionResult
            ' Same guard as the GET action, so posting directly cannot skip the access check.
            If RefuseAccess(Nothing) Then
                Return RedirectToAction("Index", "Login")
            End If

            Dim table As New coursedata.transactionDataTable
            Return CreateBase(collection, table)
        End Function

        ''' <summary>
        ''' Empty Hashtable, so PutHashToViewData receives no foreign data from this controller.
        ''' </summary>
        Overrides Function FillForeignTable() As Hashtable
            Dim hash As New Hashtable

            Return hash
        End Function

        ''' <summary>
        ''' Lower-cases the row's table name before matching, so a table named "ACCOUNTING" or
        ''' "Site" still reaches AddAccounting or AddSite. The model method's Integer result is
        ''' returned unchanged.
        ''' </summary>
        Overrides Function AddRow(ByVal dr As DataRow) As Integer
            Dim AccountingModel As New AccountingModel

            Select Case dr.Table.TableName.ToLower
                Case Is = "accounting"
                    Return AccountingModel.AddAccounting(dr)
                Case Is = "site"
                    Return AccountingModel.AddSite(dr)
                Case Is = "transaction"
                    Return AccountingModel.Addtransaction(dr)
            End Select
        End Function
    End Class

End Namespace
