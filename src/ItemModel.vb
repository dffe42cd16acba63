' Data access for items and for the tables linking items to zones and to clients. Each method
' builds a typed table adapter on the connection `_con` inherited from BaseModel. Reads return
' typed tables, or single rows found by key after reloading the whole table. Writes go through the
' adapter's Update: a modified row is updated in place, and any other row is copied into a fresh
' table and inserted. Inserts of items and item-client links read the new id with last_insert_id()
' on the same connection, and close the connection afterwards only if they opened it.
Namespace CoursE
Public Class ItemModel
    Inherits BaseModel


    ''' <summary>
    ''' Retourne la fiche d'un item
    ''' </summary>
    ''' <param name="client_id">Id de la fiche client</param>
    ''' <returns>Une collection (itemDataTable) à 1 row si la fiche est trouvée sinon 0</returns>
    Public Function GetItemClient(ByVal client_id As Long) As coursedata.itemDataTable
        Dim dt As New coursedata.itemDataTable
        Dim ta As New coursedataTableAdapters.itemTableAdapter
        ta.Connection = _con

        ' The adapter returns a new table, so the empty one created above is discarded.
        dt = ta.GetDataByClientId(client_id)

        Return dt
    End Function

    Public Function GetItemInfo(Optional ByVal course_id As Long = -1) As coursedata.itemDataTable
        Dim dt As New coursedata.itemDataTable
        Dim ta As New coursedataTableAdapters.itemTableAdapter
        ta.Connection = _con

        ' -1 means "no filter": GetItemInfo() returns every item, GetItemInfo(5) only the items of
        ' course 5.
        If course_id <> -1 Then
            dt = ta.GetDataByCourseId(course_id)
        Else
            dt = ta.GetData()
        End If

        Return dt
    End Function

    Public Function GetItemInfoDetail(ByVal id As Integer) As coursedata.itemRow
        ' Loads every item, then searches by primary key in memory; returns Nothing when no row
        ' has that id.
        Dim table As coursedata.itemDataTable = GetItemInfo()
        Return table.FindByITEM_ID(id)
    End Function

    Public Function AddItem(ByVal dr As coursedata.itemRow) As Integer
        Dim dt As New coursedata.itemDataTable
        Dim ta As New coursedataTableAdapters.itemTableAdapter
        ta.Connection = _con
        ' Recorded so that Finally closes the connection only if this method opened it, leaving a
        ' caller's open connection as it was.
        Dim wasClosed As Boolean = _con.State = ConnectionState.Closed
        Try
            If dr.RowState = DataRowState.Modified Then

                'verification des autorisations 

                
                Dim dt_item_client As coursedata.l_item_clientDataTable = GetL_Item_ClientByItemId(dr.ITEM_ID)

                ' An item that already has any client link rows may not be modified; the generic
                ' handler below logs this exception and rethrows it.
                If dt_item_client.Rows.Count > 0 Then
                    Throw New Exception("Tentative de modification d'item déjà facturé")
                End If

                ' The affected-row count is overwritten on the next line, so for an update the
                ' caller receives the item id.
                AddItem = ta.Update(dr)

                AddItem = dr.ITEM_ID

            Else 'new row

                If _con.State = ConnectionState.Closed Then
                    _con.Open()
                End If
                ' With fAcceptChanges False the copied row stays Added, so Update issues an INSERT
                ' for it.
                dt.LoadDataRow(dr.ItemArray, False)

                AddItem = ta.Update(dt)

                ' last_insert_id() is tracked per MySQL session, so it must run on the same open
                ' connection that performed the insert.
                Dim sql As New MySql.Data.MySqlClient.MySqlCommand("SELECT last_insert_id()", _con)

                ' The connection was opened before Update, so the adapter left it open for the
                ' scalar query.
                AddItem = sql.ExecuteScalar()

            End If
        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' Both handlers log with code 5 and rethrow the exception.
            LogError(5, "AddItem", ex.Message, ex.StackTrace)
            Throw ex
        Catch ex As Exception
            LogError(5, "AddItem", ex.Message, ex.StackTrace)
            Throw ex
        Finally
            If wasClosed Then _con.Close()
        End Try
    End Function

    Public Function GetL_Item_ZoneInfo() As coursedata.l_item_zoneDataTable
        Dim dt As New coursedata.l_item_zoneDataTable
        Dim ta As New coursedataTableAdapters.l_item_zoneTableAdapter
        ta.Connection = _con

        dt = ta.GetData()

        Return dt
    End Function

    Public Function GetL_Item_ZoneInfoDetail(ByVal id As Integer) As coursedata.l_item_zoneRow
        Dim table As coursedata.l_item_zoneDataTable = GetL_Item_ZoneInfo()
        ' Same pattern as GetItemInfoDetail: reloads all links and returns Nothing if the id is
        ' absent.
        Return table.FindByitem_zone_id(id)
    End Function

    Public Function GetL_Item_ZoneByItemId(ByVal id As Integer) As coursedata.l_item_zoneDataTable
        Dim table As coursedata.l_item_zoneDataTable
        Dim ta As New coursedataTableAdapters.l_item_zoneTableAdapter
        ta.Connection = _con

        table = ta.GetDataByItemId(id)

        Return table
    End Function

    Public Function AddL_Item_Zone(ByVal dr As coursedata.l_item_zoneRow) As Integer
        Dim dt As New coursedata.l_item_zoneDataTable
        Dim ta As New coursedataTableAdapters.l_item_zoneTableAdapter
        ta.Connection = _con
        Try
            If dr.RowState = DataRowState.Modified Then
                ' Returns the affected-row count, not an id, in both branches, unlike AddItem.
                AddL_Item_Zone = ta.Update(dr)
            Else 'new row
                dt.LoadDataRow(dr.ItemArray, False)
                AddL_Item_Zone = ta.Update(dt)
            End If
        Catch ex As MySql.Data.MySqlClient.MySqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Makes an item's zone links match a comma-separated list of zone ids. Links not in the list
    ''' are deleted, listed ids with no link are added, and matching ones are kept. Nothing deletes
    ''' every link. Example: existing zones 1,2 with Zone_ID "2,3" deletes 1, keeps 2 and adds 3.
    ''' The count comes from the single Update at the end.
    ''' </summary>
    Public Function UpdateL_Item_Zone(ByVal Item_ID As Integer, ByVal Zone_ID As String) As Integer
        Dim dt_orig As New coursedata.l_item_zoneDataTable
        Dim ta As New coursedataTableAdapters.l_item_zoneTableAdapter

        Dim array_zone_id() As String

        If IsNothing(Zone_ID) Then
            array_zone_id = Nothing
        Else
            array_zone_id = Zone_ID.Split(",")
        End If

        ta.Connection = _con

        Try
            Dim i As Integer
            Dim j As Integer


            dt_orig = GetL_Item_ZoneByItemId(Item_ID)

            If IsNothing(array_zone_id) Then 'delete all
                ' Delete only marks loaded rows as Deleted, so indices stay valid while the loop
                ' runs.
                For i = 0 To dt_orig.Rows.Count() - 1
                    dt_orig.Rows(i).Delete()
                Next
            Else
                For i = 0 To dt_orig.Rows.Count() - 1

                    If array_zone_id.Contains(dt_orig.Rows(i)("ZONE_ID").ToString()) Then

                        'set to null so the foreach don't add it
                        array_zone_id(Array.IndexOf(array_zone_id, dt_orig.Rows(i)("ZONE_ID").ToString())) = "null"

                    Else


                        dt_orig.Rows(i).Delete()

                    End If
                Next


                For j = 0 To array_zone_id.GetLength(0) - 1

                    ' Unmarked entries are zones that had no existing link.
                    If array_zone_id(j) <> "null" Then

                        Dim row As coursedata.l_item_zoneRow = dt_orig.Newl_item_zoneRow
                        row.item_id = Item_ID

                        ' CLng throws on a non-numeric entry, and the Catch rethrows it before
                        ' Update sends anything.
                        row.zone_id = CLng(array_zone_id(j))

                        dt_orig.Addl_item_zoneRow(row)
                    End If
                Next

            End If
                ' One Update sends all the deletions and insertions together.
                UpdateL_Item_Zone = ta.Update(dt_orig)

        Catch ex As MySql.Data.MySqlClient.MySqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Function GetL_Item_ClientInfo(Optional ByVal Transaction As MySql.Data.MySqlClient.MySqlTransaction = Nothing) As coursedata.l_item_clientDataTable
        Dim dt As New coursedata.l_item_clientDataTable
        Dim ta As New coursedataTableAdapters.l_item_clientTableAdapter
        ' Transaction is optional and stays Nothing when omitted.
        ta.Transaction = Transaction
        ta.Connection = _con

        dt = ta.GetData()

        Return dt
    End Function

    Public Function GetL_Item_ClientInfoDetail(ByVal id As Integer, Optional ByVal Transaction As MySql.Data.MySqlClient.MySqlTransaction = Nothing) As coursedata.l_item_clientRow
        Dim table As coursedata.l_item_clientDataTable = GetL_Item_ClientInfo(Transaction)
        ' Reloads every link row, within the optional transaction, and returns Nothing if no row
        ' has that id.
        Return table.FindByITEM_CLIENT_ID(id)
    End Function

    Public Function GetL_Item_ClientByItemId(ByVal id As Integer) As coursedata.l_item_clientDataTable
        Dim table As coursedata.l_item_clientDataTable
        Dim ta As New coursedataTableAdapters.l_item_clientTableAdapter
        ta.Connection = _con

        table = ta.GetDataByItemId(id)

        Return table
    End Function

    Public Function GetL_Item_ClientByInvoiceId(ByVal id As Integer) As coursedata.l_item_clientDataTable
        Dim table As coursedata.l_item_clientDataTable
        Dim ta As New coursedataTableAdapters.l_item_clientTableAdapter
        ta.Connection = _con

        table = ta.GetDataByInvoice(id)

        Return table
    End Function

    Public Function GetL_Item_ClientByClientId(ByVal id As Integer) As coursedata.l_item_clientDataTable
        Dim table As coursedata.l_item_clientDataTable
        Dim ta As New coursedataTableAdapters.l_item_clientTableAdapter
        ta.Connection = _con

        table = ta.GetDataByClientId(id)

        Return table
    End Function

    Public Function AddL_Item_Client(ByVal dr As coursedata.l_item_clientRow) As Integer
        Dim dt As New coursedata.l_item_clientDataTable
        Dim ta As New coursedataTableAdapters.l_item_clientTableAdapter
        ta.Connection = _con
        ' Follows AddItem's connection handling, without the billing check or error logging.
        Dim wasClosed As Boolean = _con.State = ConnectionState.Closed
        Try
            If dr.RowState = DataRowState.Modified Then
                AddL_Item_Client = ta.Update(dr)
                ' For an updated row the existing link id is returned instead of the affected
                ' count.
                AddL_Item_Client = dr.ITEM_CLIENT_ID
            Else 'new row
                If _con.State = ConnectionState.Closed Then
                    _con.Open()
                End If
                dt.LoadDataRow(dr.ItemArray, False)
                AddL_Item_Client = ta.Update(dt)

                Dim sql As New MySql.Data.MySqlClient.MySqlCommand("SELECT last_insert_id()", _con)


                ' The new link's generated id replaces the affected-row count.
                AddL_Item_Client = sql.ExecuteScalar()
            End If
        Catch ex As MySql.Data.MySqlClient.MySqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If wasClosed Then _con.Close()
        End Try
    End Function

    Public Function UpdateL_Item_Client_Invoice(ByVal id As Long, ByVal invoice_id As Long) As Integer
        ' If no link has this id, the lookup returns Nothing and the assignment below throws a
        ' NullReferenceException.
        Dim l_item_client_row As coursedata.l_item_clientRow = GetL_Item_ClientInfoDetail(id)
        l_item_client_row.INVOICE_ID = invoice_id
        ' The row was just changed and is therefore Modified, so AddL_Item_Client updates it and
        ' returns its id.
        UpdateL_Item_Client_Invoice = AddL_Item_Client(l_item_client_row)
    End Function

    Public Sub New(ByVal connection As MySql.Data.MySqlClient.MySqlConnection)
        MyBase.New(connection)
    End Sub

    Public Sub New()

    End Sub
End Class
End Namespace
