<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Accueil enseignant</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
    <% Dim user As CoursE.coursedata.clientRow = CType(Session("user_info"), CoursE.coursedata.clientRow)
       Dim days As String() = {"Lundi", "Mardi", "Mercredi", "Jeudi", "Vendredi", "Samedi", "Dimanche"}
       Dim keys As String() = {"tableinscriptionteacher", "tableinscriptionseanceteacher"}
       Dim titles As String() = {"Mes cours", "Mes séances"}
       Dim clt As System.Data.DataView = CType(ViewData("tableclient"), System.Data.DataView)
       Dim crs As System.Data.DataView = CType(ViewData("tablecourse"), System.Data.DataView)%>
    <h2>Bienvenue <%= Html.Encode(user.CLIENT_FIRST_NAME & " " & user.CLIENT_LAST_NAME)%></h2>
    <p><%= Html.ActionLink("Mon dossier", "Details", "Client", New With {.id = user.CLIENT_ID}, Nothing)%></p>
    <% For k As Integer = 0 To keys.Length - 1
           Dim t As System.Data.DataTable = CType(ViewData(keys(k)), System.Data.DataTable)%>
    <h3><%= titles(k)%></h3>
    <% If IsNothing(t) OrElse t.Rows.Count = 0 Then%>
    <p>Aucun élément.</p>
    <% Else%>
    <table class="<%= keys(k) %>">
        <tr><th>No</th><th>Cours</th><th>Description</th><th>Jour</th><th>Début</th><th>Fin</th><th>Lieu</th><th>Inscrits</th><th></th></tr>
        <% For Each c As System.Data.DataRow In t.Rows
               Dim d As Integer = If(IsDBNull(c("COURSE_D_O_W")), -1, CInt(c("COURSE_D_O_W")))%>
        <tr>
            <td><%= Html.ActionLink(c("COURSE_ID").ToString, "Details", "Course", New With {.id = c("COURSE_ID")}, Nothing)%></td>
            <td><%= Html.Encode(c("COURSE_CODE").ToString)%></td>
            <td><%= Html.Encode(c("COURSE_DESCRIPTION").ToString)%></td>
            <td><%= If(d >= 0 And d < 7, days(d), "")%></td>
            <td><%= c("COURSE_START_HOUR")%></td>
            <td><%= c("COURSE_END_HOUR")%></td>
            <td><%= Html.Encode(c("VENUE_NAME").ToString)%></td>
            <td><%= c("INSCRIPTION_COUNT")%></td>
            <td><%= Html.ActionLink("Séances", "Seance", "Course", New With {.id = c("COURSE_ID")}, Nothing)%></td>
        </tr>
        <% Next%>
    </table>
    <% End If
       Next%>
    <h3>Cours offerts</h3>
    <table class="tablecourse">
        <tr><th>No</th><th>Cours</th><th>Description</th><th>Jour</th><th>Début</th><th>Fin</th><th>Enseignant</th></tr>
        <% For Each c As System.Data.DataRowView In crs
               Dim d As Integer = If(IsDBNull(c("COURSE_D_O_W")), -1, CInt(c("COURSE_D_O_W")))%>
        <tr>
            <td><%= Html.ActionLink(c("COURSE_ID").ToString, "Details", "Course", New With {.id = c("COURSE_ID")}, Nothing)%></td>
            <td><%= Html.Encode(c("COURSE_CODE").ToString)%></td>
            <td><%= Html.Encode(c("COURSE_DESCRIPTION").ToString)%></td>
            <td><%= If(d >= 0 And d < 7, days(d), "")%></td>
            <td><%= c("COURSE_START_HOUR")%></td>
            <td><%= c("COURSE_END_HOUR")%></td>
            <td><%= Html.Encode(c("EMPLOYEE_NAME").ToString)%></td>
        </tr>
        <% Next%>
    </table>
    <h3>Clients</h3>
    <table class="tableclient">
        <tr><th>Prénom</th><th>Nom</th></tr>
        <% For Each r As System.Data.DataRowView In clt%>
        <tr><td><%= Html.Encode(r("CLIENT_FIRST_NAME").ToString)%></td><td><%= Html.Encode(r("CLIENT_LAST_NAME").ToString)%></td></tr>
        <% Next%>
    </table>
</asp:Content>
