Imports System.Web.Mvc

Namespace CoursE.CoursE
	''' <summary>
	''' Item pages and the entry point for buying an item. The overrides at the bottom implement
	''' BaseController members: FillForeignTable, AddRow and addLinkedTable.
	''' </summary>
	Public Class ItemController
		Inherits BaseController
        ' GET: /Item/
		Function Index() As ActionResult
			' Without access the user is sent to the login page before any data is loaded.
			If MyBase.RefuseAccess(Nothing) Then
				Return Me.RedirectToAction("Index", "Login")
			End If

			Dim mymodel As New ItemModel
			Dim dt As DataTable

			' The filtered view is copied back into the table with ToTable, so the page only gets
			' items whose COURSE_ID is null.
			dt = mymodel.GetItemInfo(-1)
			dt.DefaultView.RowFilter = " COURSE_ID IS NULL "
			dt = dt.DefaultView.ToTable

			Me.ViewData.Add("tableItem", dt)

			Return View()
		End Function

		''' <summary>
		''' The result depends on ITEM_COURSE_COUNT. With a count of zero, the item goes straight
		''' into the session cart. Otherwise the item, its zones and course_id are parked in session
		''' for the Schedule page. course_id is -1 when the caller omits it. Both paths end on
		''' Schedule/Index.
		''' </summary>
		Function ItemSelect(id As Integer, Optional course_id As Long = -1) As ActionResult

			Dim rowitem As coursedata.itemRow

			Dim mymodel As New ItemModel
			rowitem = mymodel.GetItemInfoDetail(id)

			If rowitem.ITEM_COURSE_COUNT = 0 Then
				Dim shoppingcart As BaseController.ShoppingCart = New BaseController.ShoppingCart
				' An existing cart is reused and its key removed, so the Add below stores the
				' updated cart under the same key. With no cart in session, a new empty one is
				' used.
				If IsNothing(Session("ShoppingCart")) = False Then
					shoppingcart = Session("ShoppingCart")
					Session.Remove("ShoppingCart")
				End If

				shoppingcart.AddItem(rowitem.ITEM_ID)
				Session.Add("ShoppingCart", shoppingcart)
			Else
				Dim zones As coursedata.l_item_zoneDataTable
				zones = mymodel.GetL_Item_ZoneByItemId(id)

				' CancelItem removes these same three keys. Nothing is added to the cart on this
				' path.
				Session.Add("itemzoneselected", zones)
				Session.Add("itemselected", rowitem)
				Session.Add("course_id_checked", course_id)
			End If
			Return Me.RedirectToAction("Index", "Schedule")
		End Function
		''' <summary>
		''' id is a schedule id here. The schedule row gives the course, and the course gives the
		''' item that is added to the cart.
		''' </summary>
		Function ItemSelectSeance(id As Integer) As ActionResult
			Dim itemseancerow As coursedata.itemRow
			Dim seancerow As coursedata.scheduleRow
			Dim mymodel As New ItemModel
			Dim scheduleModel As New CourseModel
			seancerow = scheduleModel.GetScheduleInfoDetail(id)
			itemseancerow = scheduleModel.GetItemSeanceCourse(seancerow.COURSE_ID)

			Dim shoppingcart As New BaseController.ShoppingCart
			If IsNothing(Session("ShoppingCart")) = False Then
				shoppingcart = Session("ShoppingCart")
				Session.Remove("ShoppingCart")
			End If

			shoppingcart.AddItem(itemseancerow.ITEM_ID)
			' Count - 1 is the index of the last entry in ITEM_LIST, and the seance is attached
			' there. For example, 3 entries means index 2.
			shoppingcart.AddSeance(shoppingcart.ITEM_LIST.Count - 1, seancerow.SCHEDULE_ID)
			Session.Add("ShoppingCart", shoppingcart)

			Return Me.RedirectToAction("Index", "Schedule")
		End Function

		''' <summary>
		''' This undoes only the pending selection made by ItemSelect; the shopping cart is left as
		''' it is.
		''' </summary>
		Function CancelItem() As ActionResult
			Session.Remove("itemselected")
			Session.Remove("itemzoneselected")
			Session.Remove("course_id_checked")
			Return Me.RedirectToAction("Index", "Schedule")
		End Function

		Function ItemSale() As ActionResult
			Dim mymodel As New ItemModel

			' The same item table is passed under two keys. The POST version below ignores the
			' form and renders the same data.
			ViewData.Add("tableItem", mymodel.GetItemInfo(-1))
			ViewData.Add("tableItemseance", mymodel.GetItemInfo(-1))
			Return View()
		End Function

		<HttpPost()> _
		Function ItemSale(collection As FormCollection) As ActionResult
			Dim mymodel As New ItemModel

			ViewData.Add("tableItem", mymodel.GetItemInfo(-1))
			ViewData.Add("tableItemseance", mymodel.GetItemInfo(-1))
			Return View()
		End Function
        ' GET: /Item/Details/5
		Function Details(id As Integer) As ActionResult
			If MyBase.RefuseAccess(Nothing) Then
				Return Me.RedirectToAction("Index", "Login")
			End If

			Dim row As coursedata.itemRow

			Dim mymodel As New ItemModel
			Dim rowzone As coursedata.l_item_zoneDataTable = mymodel.GetL_Item_ZoneByItemId(id)
			ViewData.Add("rowzoneselected", rowzone)

			row = mymodel.GetItemInfoDetail(id)
			ViewData.Add("rowitem", row)
			' The row is also kept in session. Create() removes this key so a new-item form does
			' not inherit it.
			Session.Add("rowitem", row)

			PutHashToViewData(FillForeignTable)

			Return View()
		End Function

        ' GET: /Item/Create
		Function Create() As ActionResult
			If MyBase.RefuseAccess(Nothing) Then
				Return Me.RedirectToAction("Index", "Login")
			End If
			Session.Remove("rowitem")
			Dim mytable As New coursedata.itemDataTable
			' These defaults prefill the blank row. Because the course count defaults to 1, a new
			' item takes the scheduling branch of ItemSelect unless it is changed to 0.
			mytable.ITEM_ACTIVEColumn.DefaultValue = True
			mytable.ITEM_COURSE_COUNTColumn.DefaultValue = 1
			mytable.ITEM_MULTIColumn.DefaultValue = False
			mytable.ITEM_PRICEColumn.DefaultValue = 0
			mytable.ITEM_VALIDITY_PERIODColumn.DefaultValue = 0

			ViewData.Add("rowitem", mytable.NewitemRow)

			Dim rowzone As New coursedata.l_item_zoneDataTable
			ViewData.Add("rowzoneselected", rowzone)

			PutHashToViewData(FillForeignTable)

			Return View()
		End Function
        ' POST: /Item/Create
		<HttpPost()> _
		Function Create(collection As FormCollection) As ActionResult
			If MyBase.RefuseAccess(Nothing) Then
				Return Me.RedirectToAction("Index", "Login")
			End If

			' An empty zone table keeps the view renderable if CreateBase redisplays the form.
			Dim rowzone As New coursedata.l_item_zoneDataTable
			ViewData.Add("rowzoneselected", rowzone)

			Dim mytable As New coursedata.itemDataTable
			Return CreateBase(collection, mytable)
		End Function
        ' GET: /Item/Edit/5
		Function Edit(id As Integer) As ActionResult

			Return View()
		End Function
        ' POST: /Item/Edit/5
		<HttpPost()> _
		Function Edit(id As Integer, collection As FormCollection) As ActionResult
			Try
				Return RedirectToAction("Index")
			Catch
				Return View()
			End Try
		End Function
        ' GET: /Item/Delete/5
		Function Delete(id As Integer) As ActionResult

			Return View()
		End Function
        ' POST: /Item/Delete/5
		<HttpPost()> _
		Function Delete(id As Integer, collection As FormCollection) As ActionResult
			Try
				Return RedirectToAction("Index")
			Catch
				Return View()
			End Try
		End Function

		''' <summary>
		''' Builds the lookup tables the item views need, keyed by the names that PutHashToViewData
		''' receives.
		''' </summary>
		Public Overrides Function FillForeignTable() As Hashtable
			Dim mytable As New Hashtable
			Dim coursemodel As New CourseModel
			Dim mymodel As New AccountingModel
			Dim rowaccount As coursedata.ACCOUNTINGDataTable
			Dim sessiontable As coursedata.sessionDataTable
			Dim sitetable As coursedata.siteDataTable
			Dim zonetable As coursedata.zoneDataTable
			Dim filter As New BaseController.SearchFilter
			If (IsNothing(Session("ItemFilter")) = False) Then
				filter = Session("ItemFilter")
			End If
			sitetable = mymodel.GetSiteInfo()
			rowaccount = mymodel.GetAccountingInfo()
			sessiontable = coursemodel.GetSessionInfo
			zonetable = coursemodel.GetZoneInfo

			' passer les données à la vu
			mytable.Add("tablesite", sitetable)
			mytable.Add("tableaccounting", rowaccount)
			mytable.Add("tablesession", sessiontable)
			mytable.Add("tablezone", zonetable)

			Return mytable
		End Function

		Public Overrides Function AddRow(dr As System.Data.DataRow) As Integer
			Dim mymodel As New ItemModel
			' The integer returned by ItemModel.AddItem is passed through unchanged.
			Return mymodel.AddItem(dr)
		End Function

		Public Overrides Function addLinkedTable(id As Integer, collection As System.Web.Mvc.FormCollection) As Integer
			Dim mymodel As New ItemModel
			' The raw ZONE_ID form value goes to the model as is. The method returns 1 whatever
			' the update does.
			mymodel.UpdateL_Item_Zone(id, collection.Item("ZONE_ID"))
			Return 1
		End Function

	End Class
End Namespace
