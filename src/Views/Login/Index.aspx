<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Connexion</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
    <h2>Connexion</h2>
    <form method="post" action="<%= Url.Action("Index", "Login") %>">
        <% If Not IsNothing(ViewData("redirectto")) Then%>
            <input type="hidden" name="redirectto" value="<%= Html.Encode(ViewData("redirectto")) %>" />
        <% End If%>
        <p><label for="username">Nom d'usager</label> <input type="text" id="username" name="username" /></p>
        <p><label for="password">Mot de passe</label> <input type="password" id="password" name="password" /></p>
        <p><input type="submit" value="Se connecter" /></p>
    </form>
    <p><%= Html.ActionLink("Créer un compte", "Create", "Login")%> | <%= Html.ActionLink("Mot de passe oublié", "Forget", "Login")%></p>
</asp:Content>
