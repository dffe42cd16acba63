<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Clients</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
    <h2>Clients</h2>
    <p><%= Html.ActionLink("Nouveau client", "Create", "Client")%></p>
    <form method="post" action="<%= Url.Action("SetClientFilter", "Client") %>">
        Prénom <input type="text" name="CLIENT_FIRST_NAME" />
        Nom <input type="text" name="CLIENT_LAST_NAME" />
        Nom d'usager <input type="text" name="CLIENT_USER_NAME" />
        Courriel <input type="text" name="CLIENT_EMAIL" />
        <input type="submit" value="Filtrer par nom" />
    </form>
    <form method="post" action="<%= Url.Action("SetClientFilter", "Client") %>">
        Type <select name="CLIENT_TYPE">
            <option value="1">Usager</option>
            <option value="2">Enseignant</option>
            <option value="3">Gestionnaire</option>
            <option value="4">Finance</option>
            <option value="5">Administrateur</option>
        </select>
        <input type="submit" value="Filtrer par type" />
    </form>
    <form method="post" action="<%= Url.Action("SetClientFilter", "Client") %>">
        <input type="submit" value="Tous les clients" />
    </form>
    <% Dim t As System.Data.DataTable = CType(ViewData("tableclient"), System.Data.DataTable)
       Dim types As String() = {"", "Usager", "Enseignant", "Gestionnaire", "Finance", "Administrateur"}%>
    <table>
        <tr><th>Numéro</th><th>Type</th><th>Prénom</th><th>Nom</th><th>Nom d'usager</th><th>Courriel</th><th>Téléphone</th><th>Actif</th></tr>
        <% For Each r As System.Data.DataRowView In t.DefaultView
               Dim ty As Integer = CInt(r("CLIENT_TYPE"))%>
        <tr class="client">
            <td><%= Html.ActionLink(r("CLIENT_ID").ToString, "Details", "Client", New With {.id = r("CLIENT_ID")}, Nothing)%></td>
            <td><%= If(ty >= 0 And ty < types.Length, types(ty), ty.ToString)%></td>
            <td><a href="<%= Url.Action("Details", "Client", New With {.id = r("CLIENT_ID")}) %>"><%= Html.Encode(r("CLIENT_FIRST_NAME").ToString)%></a></td>
            <td><%= Html.Encode(r("CLIENT_LAST_NAME").ToString)%></td>
            <td><%= Html.Encode(r("CLIENT_USER_NAME").ToString)%></td>
            <td><%= Html.Encode(r("CLIENT_EMAIL").ToString)%></td>
            <td><%= Html.Encode(r("CLIENT_TELEPHONE_1").ToString)%></td>
            <td><%= If(CBool(r("CLIENT_ACTIVE")), "Oui", "Non")%></td>
        </tr>
        <% Next%>
    </table>
</asp:Content>
