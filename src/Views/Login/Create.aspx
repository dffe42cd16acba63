<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Créer un compte</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
    <h2>Créer un compte</h2>
    <% Dim v As New CoursE.ViewControlHelper.ViewControlRequest(Request, ViewData)
       Dim names As String() = {"CLIENT_FIRST_NAME", "CLIENT_LAST_NAME", "CLIENT_EMAIL", "CLIENT_USER_NAME", "CLIENT_USER_PASSWORD", "CLIENT_ADDRESS", "CLIENT_CITY", "CLIENT_POSTAL", "CLIENT_BIRTHDAY", "CLIENT_TELEPHONE_1", "CLIENT_TELEPHONE_2", "CLIENT_TELEPHONE_3", "CLIENT_CONTACT_FIRST_NAME", "CLIENT_CONTACT_LAST_NAME", "CLIENT_CONTACT_TELEPHONE", "CLIENT_CONTACT_RELATION"}
       Dim labels As String() = {"Prénom *", "Nom *", "Courriel", "Nom d'usager *", "Mot de passe *", "Adresse", "Ville", "Code postal", "Date de naissance (aaaa-mm-jj)", "Téléphone 1", "Téléphone 2", "Téléphone 3", "Contact d'urgence : prénom", "Contact d'urgence : nom", "Contact d'urgence : téléphone", "Contact d'urgence : lien"}%>
    <form method="post" action="<%= Url.Action("Create", "Login") %>">
        <% For i As Integer = 0 To names.Length - 1%>
        <p><label for="<%= names(i) %>"><%= Html.Encode(labels(i))%></label>
           <input type="<%= If(names(i) = "CLIENT_USER_PASSWORD", "password", "text") %>" id="<%= names(i) %>" name="<%= names(i) %>" value="<%= v.ParseDrToControl("client", names(i)) %>" /></p>
        <% Next%>
        <p><input type="submit" value="Créer le compte" /></p>
    </form>
    <p><%= Html.ActionLink("Retour à la connexion", "Index", "Login")%></p>
</asp:Content>
