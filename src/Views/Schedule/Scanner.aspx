<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Lecteur</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Lecteur de cartes</h2>
<form method="post" action="<%= Url.Action("Scanner", "Schedule") %>">
Numéro du client : <input type="text" name="CLIENT_ID" />
<input type="submit" value="Chercher" />
</form>
<% Dim client As CoursE.coursedata.clientRow = CType(ViewData("scannerclient"), CoursE.coursedata.clientRow)%>
<% If Not IsNothing(client) Then%>
<h3>Client</h3>
<table>
<tr><th>Numéro</th><td><%= Html.Encode(client.CLIENT_ID)%></td></tr>
<tr><th>Nom</th><td><%= Html.Encode(client.CLIENT_FIRST_NAME & " " & client.CLIENT_LAST_NAME)%></td></tr>
<tr><th>Courriel</th><td><%= Html.Encode(client("CLIENT_EMAIL"))%></td></tr>
<tr><th>Téléphone</th><td><%= Html.Encode(client("CLIENT_TELEPHONE_1"))%></td></tr>
<tr><th>Points</th><td><%= Html.Encode(client.CLIENT_POINT)%></td></tr>
<tr><th>Solde</th><td><%= Html.Encode(client.CLIENT_SOLDE)%></td></tr>
<tr><th>Actif</th><td><%= IIf(client.CLIENT_ACTIVE, "Oui", "Non")%></td></tr>
</table>
<p><%= Html.ActionLink("Fiche du client", "Details", "Client", New With {.id = client.CLIENT_ID}, Nothing)%></p>
<% ElseIf Request.HttpMethod = "POST" Then%>
<p>Aucun client ne porte ce numéro.</p>
<% End If%>
<h3>Séances d'aujourd'hui</h3>
<table>
<tr><th>Début</th><th>Fin</th><th>Cours</th><th>Professeur</th><th>Inscrits</th><th></th></tr>
<% For Each s As System.Data.DataRow In CType(ViewData("scannerseance"), System.Data.DataTable).Rows%>
<tr>
<td><%= Html.Encode(s("SCHEDULE_START"))%></td>
<td><%= Html.Encode(s("SCHEDULE_END"))%></td>
<td><%= Html.Encode(s("COURSE_NAME"))%></td>
<td><%= Html.Encode(s("EMPLOYEE_NAME"))%></td>
<td><%= Html.Encode(s("INSCRIPTION_COUNT"))%></td>
<td><%= Html.ActionLink("Présences", "Attendance", "Course", New With {.Schedule_id = s("SCHEDULE_ID")}, Nothing)%></td>
</tr>
<% Next%>
</table>
</asp:Content>
