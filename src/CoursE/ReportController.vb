Imports System.Web.Mvc

Namespace CoursE.CoursE
	''' <summary>
	''' Read-only report pages. Each action checks access, places model data in ViewData and renders
	''' its view.
	''' </summary>
	Public Class ReportController
		Inherits BaseController
		' GET: /Report/
		Function Index() As ActionResult
			If MyBase.RefuseAccess(Nothing) Then
				Return Me.RedirectToAction("Index", "Login")
			End If
			Return View()
		End Function

		Function Sales() As ActionResult
			If MyBase.RefuseAccess(Nothing) Then
				Return Me.RedirectToAction("Index", "Login")
			End If
			Dim mymodel As New AccountingModel
			ViewData.Add("invoicetable", mymodel.GetInvoiceInfo())
			Return View()
		End Function

		Function ListTransactions() As ActionResult
			If MyBase.RefuseAccess(Nothing) Then
				Return Me.RedirectToAction("Index", "Login")
			End If
			Dim mymodel As New AccountingModel
			' The first visit shows today's transactions, and dayd carries today's date to the
			' view.
			Dim mytable As coursedata.transactionDataTable = mymodel.GettransactionByDate(Now.Date)

			ViewData.Add("transactiontable", mytable)
			ViewData.Add("dayd", Now.Date)
			Return View()
		End Function

		<HttpPost()> _
		Function ListTransactions(Collection As FormCollection) As ActionResult
			If MyBase.RefuseAccess(Nothing) Then
				Return Me.RedirectToAction("Index", "Login")
			End If
			' A missing or unparsable date falls back to the GET action. For example, "abc" shows
			' today's list.
			If Not IsDate(Collection.Item("dayd")) Then Return ListTransactions()
			Dim mymodel As New AccountingModel
			Dim mytable As coursedata.transactionDataTable = mymodel.GettransactionByDate(CDate(Collection.Item("dayd")).Date)
			ViewData.Add("transactiontable", mytable)
			' The submitted text is echoed back rather than the parsed date, so the view shows
			' what the user typed.
			ViewData.Add("dayd", Collection.Item("dayd"))
			Return View()
		End Function

		Function ClientTransactions() As ActionResult
			If MyBase.RefuseAccess(Nothing) Then
				Return Me.RedirectToAction("Index", "Login")
			End If
			Dim mymodel As New AccountingModel
			ViewData.Add("transactiontable", mymodel.GettransactionInfo())
			Return View()
		End Function

		Function ItemSales() As ActionResult
			If MyBase.RefuseAccess(Nothing) Then
				Return Me.RedirectToAction("Index", "Login")
			End If
			Dim mymodel As New ItemModel
			ViewData.Add("itemclienttable", mymodel.GetL_Item_ClientInfo())
			ViewData.Add("itemtable", mymodel.GetItemInfo())
			Return View()
		End Function

		Public Overrides Function FillForeignTable() As Hashtable
			' This controller supplies no lookup tables and returns Nothing instead of a
			' Hashtable.
			Return Nothing
		End Function
	End Class
End Namespace
