<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Accueil administrateur</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
    <h2>Accueil administrateur</h2>
    <p><%= Html.ActionLink("Clients", "Index", "Client")%> | <%= Html.ActionLink("Nouveau client", "Create", "Client")%> |
       <%= Html.ActionLink("Cours", "Index", "Course")%> | <%= Html.ActionLink("Nouveau cours", "Create", "Course")%> |
       <%= Html.ActionLink("Horaire", "Admin", "Schedule")%> | <%= Html.ActionLink("Articles", "Index", "Item")%> |
       <%= Html.ActionLink("Rapports", "Index", "Report")%></p>
    <% Dim days As String() = {"Lundi", "Mardi", "Mercredi", "Jeudi", "Vendredi", "Samedi", "Dimanche"}
       Dim crs As System.Data.DataView = CType(ViewData("tablecourse"), System.Data.DataView)
       Dim clt As System.Data.DataView = CType(ViewData("tableclient"), System.Data.DataView)%>
    <h3>Cours</h3>
    <table class="tablecourse">
        <tr><th>No</th><th>Cours</th><th>Description</th><th>Jour</th><th>Début</th><th>Fin</th><th>Enseignant</th><th>Lieu</th><th>Inscrits</th></tr>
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
            <td><%= Html.Encode(c("VENUE_NAME").ToString)%></td>
            <td><%= c("INSCRIPTION_COUNT")%></td>
        </tr>
        <% Next%>
    </table>
    <h3>Clients</h3>
    <table class="tableclient">
        <tr><th>No</th><th>Prénom</th><th>Nom</th><th>Nom d'usager</th><th>Courriel</th></tr>
        <% For Each r As System.Data.DataRowView In clt%>
        <tr>
            <td><%= Html.ActionLink(r("CLIENT_ID").ToString, "Details", "Client", New With {.id = r("CLIENT_ID")}, Nothing)%></td>
            <td><%= Html.Encode(r("CLIENT_FIRST_NAME").ToString)%></td>
            <td><%= Html.Encode(r("CLIENT_LAST_NAME").ToString)%></td>
            <td><%= Html.Encode(r("CLIENT_USER_NAME").ToString)%></td>
            <td><%= Html.Encode(r("CLIENT_EMAIL").ToString)%></td>
        </tr>
        <% Next%>
    </table>
</asp:Content>
