Imports System.Web.Mvc

Namespace CoursE.CoursE
	''' <summary>
	''' Login, logout, account creation and forgotten-credential handling. The logged-in client row
	''' is kept in session under user_info, and RefuseAccess is checked before that row is read.
	''' </summary>
	Public Class LoginController
		Inherits BaseController
		Function Index() As ActionResult
			' TempData messages set before a redirect are moved into ViewData and then removed so
			' they show only once.
			If Not IsNothing(TempData.Item("Message")) Then
				ViewData.Add("Message", TempData.Item("Message"))
				TempData.Remove("Message")
			End If

			' redirect if credential from other page
			If Not IsNothing(TempData.Item("redirectto")) Then
				ViewData.Add("redirectto", TempData.Item("redirectto"))
				TempData.Remove("redirectto")
			End If

			Return View()
		End Function

		Function IndexSchedule() As ActionResult
			' The format is Controller-Action. The login POST splits it on "-", so
			' "Schedule-Index" becomes RedirectToAction("Index", "Schedule").
			TempData.Add("redirectto", "Schedule-Index")
			Return RedirectToAction("Index")
		End Function

		<HttpPost()> _
		Function Index(collection As FormCollection) As ActionResult
			Dim clientmodel As New ClientModel
			Try
				Dim rows As coursedata.clientRow()
				' A non-empty result means the credentials matched. Only the first row is kept,
				' and Welcome reads it back from session.
				rows = clientmodel.GetLoginValid(collection.GetValue("username").AttemptedValue, collection.GetValue("password").AttemptedValue)

				If rows.Count > 0 Then
					Session.Add("user_info", rows(0))
					If Not IsNothing(collection.Item("redirectto")) Then
						' Element 0 is the controller and element 1 is the action. A value with no
						' "-" has no element 1.
						Dim redircollection As String() = collection.GetValue("redirectto").AttemptedValue.ToString.Split("-")
						Return RedirectToAction(redircollection(1), redircollection(0))
					Else
						' Welcome is called directly rather than redirected to, so its role-based
						' redirect is what this action returns.
						Return Welcome()
					End If
				Else
					' Without a redirect target, the error is shown on this view. With one, it
					' goes into TempData so it survives the redirect and Index can display it.
					If IsNothing(collection.Item("redirectto")) Then
						ViewData.Add("Message", "Vous avez entré un mauvais mot de passe ou nom d'usager")
						Return View()
					Else
						TempData.Add("Message", "Vous avez entré un mauvais mot de passe ou nom d'usager")
						Dim redircollection As String() = collection.GetValue("redirectto").AttemptedValue.ToString.Split("-")
						Return RedirectToAction(redircollection(1), redircollection(0))
					End If
				End If
			Catch ex As Exception
				' Any exception is logged with its message and stack trace, and the login view is
				' shown again.
				clientmodel.LogError(5, "Login/Index/Post", ex.Message, ex.StackTrace)
				Return View()
			End Try

		End Function

		Function Welcome() As ActionResult
			If MyBase.RefuseAccess(Nothing) Then
				Return Me.RedirectToAction("Index", "Login")
			End If
			Dim user As coursedata.clientRow = Session("user_info")
			' Each known client type gets its own welcome page. Any other type lands on that
			' client's details.
			Select Case user.CLIENT_TYPE
				Case MvcApplication.ClientType.User
					Return Me.RedirectToAction("Welcome_client", "Client")
				Case MvcApplication.ClientType.Teacher
					Return Me.RedirectToAction("Welcome_teacher", "Client")
				Case MvcApplication.ClientType.Admin
					Return Me.RedirectToAction("Welcome_admin", "Client")
				Case Else
					Return RedirectToAction("Details", "Client", New With {.id = user.CLIENT_ID})
			End Select
		End Function

		Function Details(id As Integer) As ActionResult
			If MyBase.RefuseAccess(Nothing) Then
				Return Me.RedirectToAction("Index", "Login")
			End If
			Dim mymodel As New ClientModel
			View().ViewName = "Login"
			' The client row is looked up by the id from the route, not by the logged-in user.
			ViewData.Add("rowclient", mymodel.GetClientInfoDetail(id))

			Return View()
		End Function

		Function Logout() As ActionResult
			' Clearing the whole session drops user_info, the shopping cart and any pending item
			' selection.
			Session.Clear()
			Return RedirectToAction("Index")
		End Function

		Function Create() As ActionResult
			' The blank form row defaults to an active User. The unique constraint applies only to
			' this in-memory table.
			Dim table As New coursedata.clientDataTable
			table.CLIENT_TYPEColumn.DefaultValue = MvcApplication.ClientType.User
			table.CLIENT_ACTIVEColumn.DefaultValue = True
			table.CLIENT_USER_NAMEColumn.Unique = True
			table.PASSWORD_MD5Column.DefaultValue = 0
			' Removing rowclient keeps the new-account form from showing an earlier client.
			Session.Remove("rowclient")
			ViewData.Add("rowclient", table.NewclientRow)
			Return View()
		End Function

		Function Forget() As ActionResult
			Return View()
		End Function
		<HttpPost()> _
		Function Forget(Collection As FormCollection) As ActionResult
			Dim mymodel As New ClientModel
			Dim tt As String = ""
			Dim clienttable As coursedata.clientDataTable = mymodel.GetClientInfo(0, 0)


			If Not Collection.Item("CLIENT_EMAIL") = "" Then
				If Not Collection.Item("CLIENT_FIRST_NAME") = "" Then
					tt += " CLIENT_FIRST_NAME = '" & Collection.Item("CLIENT_FIRST_NAME").Replace("'", "''") & "'"
					If Not Collection.Item("CLIENT_LAST_NAME") = "" Then
						tt += " AND CLIENT_LAST_NAME = '" & Collection.Item("CLIENT_LAST_NAME").Replace("'", "''") & "'"
					End If
				End If
				If Not Collection.Item("CLIENT_USER_NAME") = "" Then
					tt = " CLIENT_USER_NAME = '" & Collection.Item("CLIENT_USER_NAME").Replace("'", "''") & "'"
				End If

				clienttable.DefaultView.RowFilter = tt
				' A match needs a non-empty filter, exactly one row, and that row's e-mail equal
				' to the typed one, trimmed and ignoring case. Two clients named "Ann" give a
				' count of 2 and fall through to the error message.
				If Not tt = "" AndAlso clienttable.DefaultView.Count = 1 AndAlso String.Equals(Convert.ToString(clienttable.DefaultView.Item(0).Item("CLIENT_EMAIL")).Trim, Collection.Item("CLIENT_EMAIL").Trim, StringComparison.OrdinalIgnoreCase) Then
					Dim txt As String = ""
					txt &= "Votre identifiant est: " & clienttable.DefaultView.Item(0).Item("CLIENT_USER_NAME") & "<br />"
					txt &= "Et votre mot de passe est: " & clienttable.DefaultView.Item(0).Item("CLIENT_USER_PASSWORD") & "<br />"
					txt &= "<br />"
					txt &= "Veuillez conserver ces données précieusement pour accéder à votre compte lors des prochaines sessions.<br />"
					Dim mycollection As New Microsoft.VisualBasic.Collection
					mycollection.Add(Convert.ToString(clienttable.DefaultView.Item(0).Item("CLIENT_EMAIL")).Trim)

					' The mail goes to the address stored on the account, not the typed one.
					CreateMail("Votre mot de passe DravoDor - La Base", txt, mycollection)
				Else
					TempData.Add("Message", "Les valeurs saisies ne correspondent à aucun compte")
				End If
			Else
				TempData.Add("Message", "Votre courriel est obligatoire")
			End If

			' Every outcome redirects to Index, which moves any TempData message into ViewData.
			' Success sets no message.
			Return RedirectToAction("Index")
		End Function

		Function Indexclient() As ActionResult
			Return RedirectToAction("Index")
		End Function

		<HttpPost()> _
		Function Create(collection As FormCollection) As ActionResult
			Try
				' The create_user key is set before CreateBase runs; any exception shows a generic
				' error on this view.
				Session.Add("create_user", "")
				Dim mytable As New coursedata.clientDataTable
				Dim retour As ActionResult = CreateBase(collection, mytable)

				If IsNothing(TempData.Item("Message")) = False Then
				End If
				Return retour
			Catch
				ViewData.Add("Message", "Erreur dans la création de votre compte")
				Return View()
			End Try
		End Function

		Public Overrides Function addLinkedTable(id As Integer, collection As System.Web.Mvc.FormCollection) As Integer
			' An id of -3 takes the branch that reports the user name as already taken. Any other
			' id sends the welcome mail to the submitted e-mail. The method returns 1 in both
			' cases.
			If Not (id = -3) Then

				Dim txt As String = ""
				txt &= "Vous vous êtes enregistré dans le système de gestion des cours de DravoDor / La Base<br />"
				txt &= "<br />"
				txt &= "Vous pouvez maintenant, si ce n'est pas déjà fait, vous inscrire à nos cours, formations et ateliers.<br />"
				txt &= "<br />"
				txt &= "Votre identifiant est: " & collection.Item("CLIENT_USER_NAME") & "<br />"
				txt &= "Et votre mot de passe est: " & collection.Item("CLIENT_USER_PASSWORD") & "<br />"
				txt &= "<br />"
				txt &= "Nous vous suggérons fortement de compléter votre profil afin que nous puissions faire un meilleur suivi avec vous.<br />"
				txt &= "<br />"
				txt &= "Veuillez conserver ces données précieusement pour accéder à votre compte lors des prochaines sessions.<br />"
				Dim mycollection As New Microsoft.VisualBasic.Collection
				mycollection.Add(collection.Item("CLIENT_EMAIL"))

				CreateMail("Votre compte personnel DravoDor / La Base", txt, mycollection)

				TempData.Add("Message", "La création de votre compte a été complétée avec succès")
			Else
				TempData.Add("Message", "Le nom d'usager existe déjà")
			End If
			Return 1
		End Function

		Function Edit(id As Integer) As ActionResult

			Return View()
		End Function

		<HttpPost()> _
		Function Edit(id As Integer, collection As FormCollection) As ActionResult
			Try
				Return RedirectToAction("Index")
			Catch
				Return View()
			End Try
		End Function

		Function Delete(id As Integer) As ActionResult


			Return View()
		End Function

		<HttpPost()> _
		Function Delete(id As Integer, collection As FormCollection) As ActionResult
			Try
				Return RedirectToAction("Index")
			Catch
				Return View()
			End Try
		End Function

		Public Overrides Function FillForeignTable() As Hashtable
			' No lookup tables are needed for client forms, so an empty table is returned.
			Dim mytable As New Hashtable
			Return mytable
		End Function

		Public Overrides Function AddRow(dr As System.Data.DataRow) As Integer
			Dim mymodel As New ClientModel
			' The result of ClientModel.AddClient is returned as is.
			Return mymodel.AddClient(dr)
		End Function
	End Class
End Namespace
