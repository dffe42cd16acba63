<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Accueil</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
    <% Dim user As CoursE.coursedata.clientRow = CType(Session("user_info"), CoursE.coursedata.clientRow)
       Dim days As String() = {"Lundi", "Mardi", "Mercredi", "Jeudi", "Vendredi", "Samedi", "Dimanche"}
       Dim crs As System.Data.DataView = CType(ViewData("tablecourse"), System.Data.DataView)
       Dim clt As System.Data.DataView = CType(ViewData("tableclient"), System.Data.DataView)
       Dim insc As System.Data.DataTable = CType(ViewData("tableinscription"), System.Data.DataTable)
       Dim seances As System.Data.DataTable = CType(ViewData("tableinscriptionseance"), System.Data.DataTable)%>
    <h2>Bienvenue <%= Html.Encode(user.CLIENT_FIRST_NAME & " " & user.CLIENT_LAST_NAME)%></h2>
    <p><%= Html.ActionLink("Mon dossier", "Details", "Client", New With {.id = user.CLIENT_ID}, Nothing)%> |
       <%= Html.ActionLink("M'inscrire à un cours", "ClientSelfInscription", "Schedule")%></p>
    <h3>Mes cours</h3>
    <% If IsNothing(insc) OrElse insc.Rows.Count = 0 Then%>
    <p>Aucun.</p>
    <% Else%>
    <table class="tableinscription">
        <tr><th>No</th><th>Cours</th><th>Description</th><th>Jour</th><th>Début</th><th>Fin</th><th>État</th></tr>
        <% For Each i As System.Data.DataRow In insc.Rows
               Dim found As System.Data.DataRow() = crs.Table.Select("COURSE_ID = " & CLng(i("COURSE_ID")))%>
        <tr>
            <td><%= Html.ActionLink(i("COURSE_ID").ToString, "Infos", "Course", New With {.id = i("COURSE_ID")}, Nothing)%></td>
            <% If found.Length > 0 Then
                   Dim d As Integer = If(IsDBNull(found(0)("COURSE_D_O_W")), -1, CInt(found(0)("COURSE_D_O_W")))%>
            <td><%= Html.Encode(found(0)("COURSE_CODE").ToString)%></td>
            <td><%= Html.Encode(found(0)("COURSE_DESCRIPTION").ToString)%></td>
            <td><%= If(d >= 0 And d < 7, days(d), "")%></td>
            <td><%= found(0)("COURSE_START_HOUR")%></td>
            <td><%= found(0)("COURSE_END_HOUR")%></td>
            <% Else%>
            <td></td><td></td><td></td><td></td><td></td>
            <% End If%>
            <td><%= i("INSCRIPTION_STATUS")%></td>
        </tr>
        <% Next%>
    </table>
    <% End If%>
    <h3>Mes séances</h3>
    <% If IsNothing(seances) OrElse seances.Rows.Count = 0 Then%>
    <p>Aucune.</p>
    <% Else%>
    <table class="tableinscriptionseance">
        <tr><th>No</th><th>Cours</th><th>Description</th><th>Début</th><th>Fin</th><th>État</th></tr>
        <% For Each s As System.Data.DataRow In seances.Rows%>
        <tr>
            <td><%= s("SCHEDULE_ID")%></td>
            <td><%= Html.Encode(s("COURSE_CODE").ToString)%></td>
            <td><%= Html.Encode(s("COURSE_DESCRIPTION").ToString)%></td>
            <td><%= s("SCHEDULE_START")%></td>
            <td><%= s("SCHEDULE_END")%></td>
            <td><%= s("SCHEDULE_STATUS")%></td>
        </tr>
        <% Next%>
    </table>
    <% End If%>
    <h3>Cours offerts</h3>
    <table class="tablecourse">
        <tr><th>No</th><th>Cours</th><th>Description</th><th>Jour</th><th>Début</th><th>Fin</th><th>Enseignant</th><th>Lieu</th></tr>
        <% For Each c As System.Data.DataRowView In crs
               Dim d As Integer = If(IsDBNull(c("COURSE_D_O_W")), -1, CInt(c("COURSE_D_O_W")))%>
        <tr>
            <td><%= Html.ActionLink(c("COURSE_ID").ToString, "Infos", "Course", New With {.id = c("COURSE_ID")}, Nothing)%></td>
            <td><%= Html.Encode(c("COURSE_CODE").ToString)%></td>
            <td><%= Html.Encode(c("COURSE_DESCRIPTION").ToString)%></td>
            <td><%= If(d >= 0 And d < 7, days(d), "")%></td>
            <td><%= c("COURSE_START_HOUR")%></td>
            <td><%= c("COURSE_END_HOUR")%></td>
            <td><%= Html.Encode(c("EMPLOYEE_NAME").ToString)%></td>
            <td><%= Html.Encode(c("VENUE_NAME").ToString)%></td>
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
