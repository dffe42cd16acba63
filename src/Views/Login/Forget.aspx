<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Mot de passe oublié</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
    <h2>Mot de passe oublié</h2>
    <p>Entrez votre courriel et votre nom d'usager, ou votre prénom et votre nom : vos identifiants vous seront envoyés par courriel.</p>
    <form method="post" action="<%= Url.Action("Forget", "Login") %>">
        <p><label for="CLIENT_EMAIL">Courriel</label> <input type="text" id="CLIENT_EMAIL" name="CLIENT_EMAIL" /></p>
        <p><label for="CLIENT_USER_NAME">Nom d'usager</label> <input type="text" id="CLIENT_USER_NAME" name="CLIENT_USER_NAME" /></p>
        <p><label for="CLIENT_FIRST_NAME">Prénom</label> <input type="text" id="CLIENT_FIRST_NAME" name="CLIENT_FIRST_NAME" /></p>
        <p><label for="CLIENT_LAST_NAME">Nom</label> <input type="text" id="CLIENT_LAST_NAME" name="CLIENT_LAST_NAME" /></p>
        <p><input type="submit" value="Envoyer" /></p>
    </form>
    <p><%= Html.ActionLink("Retour à la connexion", "Index", "Login")%></p>
</asp:Content>
