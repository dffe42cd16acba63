<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Mon compte</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
    <h2>Mon compte</h2>
    <% Dim r As System.Data.DataRow = CType(ViewData("rowclient"), System.Data.DataRow)
       If IsNothing(r) Then%>
    <p>Aucun client ne porte ce numéro.</p>
    <% Else
       Dim types As String() = {"", "Usager", "Enseignant", "Gestionnaire", "Finance", "Administrateur"}
       Dim t As Integer = CInt(r("CLIENT_TYPE"))%>
    <table>
        <tr><th>Numéro</th><td><%= r("CLIENT_ID")%></td></tr>
        <tr><th>Prénom</th><td><%= Html.Encode(r("CLIENT_FIRST_NAME").ToString)%></td></tr>
        <tr><th>Nom</th><td><%= Html.Encode(r("CLIENT_LAST_NAME").ToString)%></td></tr>
        <tr><th>Nom d'usager</th><td><%= Html.Encode(r("CLIENT_USER_NAME").ToString)%></td></tr>
        <tr><th>Type</th><td><%= If(t >= 0 And t < types.Length, types(t), t.ToString)%></td></tr>
        <tr><th>Courriel</th><td><%= Html.Encode(r("CLIENT_EMAIL").ToString)%></td></tr>
        <tr><th>Adresse</th><td><%= Html.Encode(r("CLIENT_ADDRESS").ToString)%></td></tr>
        <tr><th>Ville</th><td><%= Html.Encode(r("CLIENT_CITY").ToString)%></td></tr>
        <tr><th>Code postal</th><td><%= Html.Encode(r("CLIENT_POSTAL").ToString)%></td></tr>
        <tr><th>Date de naissance</th><td><%= If(IsDBNull(r("CLIENT_BIRTHDAY")), "", CDate(r("CLIENT_BIRTHDAY")).ToString("yyyy-MM-dd"))%></td></tr>
        <tr><th>Téléphones</th><td><%= Html.Encode(r("CLIENT_TELEPHONE_1").ToString & " " & r("CLIENT_TELEPHONE_2").ToString & " " & r("CLIENT_TELEPHONE_3").ToString)%></td></tr>
        <tr><th>Contact d'urgence</th><td><%= Html.Encode(r("CLIENT_CONTACT_FIRST_NAME").ToString & " " & r("CLIENT_CONTACT_LAST_NAME").ToString & " " & r("CLIENT_CONTACT_TELEPHONE").ToString & " " & r("CLIENT_CONTACT_RELATION").ToString)%></td></tr>
        <tr><th>Points</th><td><%= r("CLIENT_POINT")%></td></tr>
        <tr><th>Solde</th><td><%= r("CLIENT_SOLDE")%></td></tr>
        <tr><th>Actif</th><td><%= If(CBool(r("CLIENT_ACTIVE")), "Oui", "Non")%></td></tr>
    </table>
    <% End If%>
</asp:Content>
