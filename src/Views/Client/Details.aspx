<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Client</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
    <% Dim r As System.Data.DataRow = CType(ViewData("rowclient"), System.Data.DataRow)
       If IsNothing(r) Then%>
    <h2>Client</h2>
    <p>Aucun client ne porte ce numéro.</p>
    <% Else
       Dim types As String() = {"", "Usager", "Enseignant", "Gestionnaire", "Finance", "Administrateur"}
       Dim t As Integer = CInt(r("CLIENT_TYPE"))%>
    <h2>Client <%= Html.Encode(r("CLIENT_FIRST_NAME").ToString & " " & r("CLIENT_LAST_NAME").ToString)%></h2>
    <table>
        <tr><th>Numéro</th><td><%= r("CLIENT_ID")%></td></tr>
        <tr><th>Nom d'usager</th><td><%= Html.Encode(r("CLIENT_USER_NAME").ToString)%></td></tr>
        <tr><th>Type</th><td><%= If(t >= 0 And t < types.Length, types(t), t.ToString)%></td></tr>
        <tr><th>Courriel</th><td><%= Html.Encode(r("CLIENT_EMAIL").ToString)%></td></tr>
        <tr><th>Adresse</th><td><%= Html.Encode(r("CLIENT_ADDRESS").ToString & " " & r("CLIENT_CITY").ToString & " " & r("CLIENT_POSTAL").ToString)%></td></tr>
        <tr><th>Date de naissance</th><td><%= If(IsDBNull(r("CLIENT_BIRTHDAY")), "", CDate(r("CLIENT_BIRTHDAY")).ToString("yyyy-MM-dd"))%></td></tr>
        <tr><th>Téléphones</th><td><%= Html.Encode(r("CLIENT_TELEPHONE_1").ToString & " " & r("CLIENT_TELEPHONE_2").ToString & " " & r("CLIENT_TELEPHONE_3").ToString)%></td></tr>
        <tr><th>Contact d'urgence</th><td><%= Html.Encode(r("CLIENT_CONTACT_FIRST_NAME").ToString & " " & r("CLIENT_CONTACT_LAST_NAME").ToString & " " & r("CLIENT_CONTACT_TELEPHONE").ToString & " " & r("CLIENT_CONTACT_RELATION").ToString)%></td></tr>
        <tr><th>Site</th><td><%= r("SITE_ID")%></td></tr>
        <tr><th>Points</th><td><%= r("CLIENT_POINT")%></td></tr>
        <tr><th>Solde</th><td><%= r("CLIENT_SOLDE")%></td></tr>
        <tr><th>Actif</th><td><%= If(CBool(r("CLIENT_ACTIVE")), "Oui", "Non")%></td></tr>
    </table>
    <% End If

       Dim keys As String() = {"inscriptionsession", "inscriptionseance", "item", "invoice", "attendance"}
       Dim titles As String() = {"Cours inscrits", "Séances inscrites", "Articles achetés", "Factures", "Séances données (présences)"}
       Dim cols As String()() = {New String() {"COURSE_ID", "COURSE_CODE", "COURSE_DESCRIPTION", "COURSE_D_O_W", "COURSE_START_HOUR", "COURSE_END_HOUR", "EMPLOYEE_NAME", "VENUE_NAME"}, _
                                 New String() {"SCHEDULE_ID", "COURSE_CODE", "COURSE_DESCRIPTION", "SCHEDULE_START", "SCHEDULE_END", "SCHEDULE_STATUS"}, _
                                 New String() {"ITEM_ID", "ITEM_CODE", "ITEM_DESCRIPTION", "ITEM_PRICE"}, _
                                 New String() {"INVOICE_ID", "INVOICE_NUMBER", "INVOICE_DATE", "INVOICE_TOTAL", "INVOICE_STATUS"}, _
                                 New String() {"SCHEDULE_ID", "COURSE_CODE", "COURSE_DESCRIPTION", "SCHEDULE_START", "SCHEDULE_END", "SCHEDULE_STATUS"}}
       Dim heads As String()() = {New String() {"No", "Cours", "Description", "Jour", "Début", "Fin", "Enseignant", "Lieu"}, _
                                  New String() {"No", "Cours", "Description", "Début", "Fin", "État"}, _
                                  New String() {"No", "Article", "Description", "Prix"}, _
                                  New String() {"No", "Numéro", "Date", "Total", "État"}, _
                                  New String() {"No", "Cours", "Description", "Début", "Fin", "État"}}
       Dim days As String() = {"Lundi", "Mardi", "Mercredi", "Jeudi", "Vendredi", "Samedi", "Dimanche"}
       For k As Integer = 0 To keys.Length - 1
           Dim lst As System.Data.DataTable = CType(ViewData(keys(k)), System.Data.DataTable)%>
    <h3><%= titles(k)%></h3>
    <% If IsNothing(lst) OrElse lst.Rows.Count = 0 Then%>
    <p>Aucun élément.</p>
    <% Else%>
    <table class="<%= keys(k) %>">
        <tr><% For Each h As String In heads(k)%><th><%= h%></th><% Next%></tr>
        <% For Each row As System.Data.DataRow In lst.Rows%>
        <tr><% For Each c As String In cols(k)
                   Dim val As String = row(c).ToString
                   If c = "COURSE_D_O_W" AndAlso val <> "" AndAlso CInt(val) >= 0 AndAlso CInt(val) < 7 Then val = days(CInt(val))%>
            <td><% If c = "INVOICE_ID" Then%><%= Html.ActionLink(val, "Details", "Invoice", New With {.id = row(c)}, Nothing)%><% ElseIf c = "COURSE_ID" Then%><%= Html.ActionLink(val, "Details", "Course", New With {.id = row(c)}, Nothing)%><% Else%><%= Html.Encode(val)%><% End If%></td>
            <% Next%></tr>
        <% Next%>
    </table>
    <% End If
       Next

       Dim sessions As System.Data.DataTable = CType(ViewData("SessionList"), System.Data.DataTable)
       Dim selid As Long = CLng(ViewData("Session_Selected_Id"))%>
    <h3>Sessions</h3>
    <% If IsNothing(sessions) OrElse sessions.Rows.Count = 0 Then%>
    <p>Aucune.</p>
    <% Else%>
    <table class="SessionList">
        <tr><th>No</th><th>Session</th><th>Description</th><th>Début</th><th>Fin</th></tr>
        <% For Each s As System.Data.DataRow In sessions.Rows%>
        <tr><td><%= s("SESSION_ID")%><%= If(CLng(s("SESSION_ID")) = selid, " *", "")%></td><td><%= Html.Encode(s("SESSION_CODE").ToString)%></td><td><%= Html.Encode(s("SESSION_DESCRIPTION").ToString)%></td><td><%= s("SESSION_START")%></td><td><%= s("SESSION_END")%></td></tr>
        <% Next%>
    </table>
    <% End If%>
</asp:Content>
