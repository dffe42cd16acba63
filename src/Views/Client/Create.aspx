<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="TitleContent" runat="server">Nouveau client</asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
    <h2>Nouveau client</h2>
    <% Dim v As New CoursE.ViewControlHelper.ViewControlRequest(Request, ViewData)
       Dim names As String() = {"CLIENT_FIRST_NAME", "CLIENT_LAST_NAME", "CLIENT_EMAIL", "CLIENT_USER_NAME", "CLIENT_USER_PASSWORD", "CLIENT_ADDRESS", "CLIENT_CITY", "CLIENT_POSTAL", "CLIENT_BIRTHDAY", "CLIENT_TELEPHONE_1", "CLIENT_TELEPHONE_2", "CLIENT_TELEPHONE_3", "CLIENT_CONTACT_FIRST_NAME", "CLIENT_CONTACT_LAST_NAME", "CLIENT_CONTACT_TELEPHONE", "CLIENT_CONTACT_RELATION", "CLIENT_POINT"}
       Dim labels As String() = {"Prénom *", "Nom *", "Courriel", "Nom d'usager *", "Mot de passe *", "Adresse", "Ville", "Code postal", "Date de naissance (aaaa-mm-jj)", "Téléphone 1", "Téléphone 2", "Téléphone 3", "Contact d'urgence : prénom", "Contact d'urgence : nom", "Contact d'urgence : téléphone", "Contact d'urgence : lien", "Points"}
       Dim types As String() = {"", "Usager", "Enseignant", "Gestionnaire", "Finance", "Administrateur"}
       Dim curtype As String = v.ParseDrToControl("client", "CLIENT_TYPE")
       Dim cursite As String = v.ParseDrToControl("client", "SITE_ID")
       Dim sites As System.Data.DataTable = CType(ViewData("tablesite"), System.Data.DataTable)%>
    <form method="post" action="<%= Url.Action("Create", "Client") %>">
        <% For i As Integer = 0 To names.Length - 1%>
        <p><label for="<%= names(i) %>"><%= Html.Encode(labels(i))%></label>
           <input type="text" id="<%= names(i) %>" name="<%= names(i) %>" value="<%= v.ParseDrToControl("client", names(i)) %>" /></p>
        <% Next%>
        <p><label for="CLIENT_TYPE">Type *</label>
           <select id="CLIENT_TYPE" name="CLIENT_TYPE">
           <% For ty As Integer = 1 To types.Length - 1%>
               <option value="<%= ty %>"<%= If(curtype = ty.ToString, " selected=""selected""", "") %>><%= types(ty)%></option>
           <% Next%>
           </select></p>
        <p><label for="SITE_ID">Site</label>
           <select id="SITE_ID" name="SITE_ID">
               <option value="">(aucun)</option>
           <% If Not IsNothing(sites) Then
                  For Each s As System.Data.DataRow In sites.Rows%>
               <option value="<%= s("SITE_ID") %>"<%= If(cursite = s("SITE_ID").ToString, " selected=""selected""", "") %>><%= Html.Encode(s("SITE_CODE").ToString & " " & s("SITE_DESCRIPTION").ToString)%></option>
           <%     Next
              End If%>
           </select></p>
        <p><label for="CLIENT_ACTIVE">Actif</label>
           <input type="checkbox" id="CLIENT_ACTIVE" name="CLIENT_ACTIVE"<%= v.ParseDrToControl("client", "CLIENT_ACTIVE", 2) %> /><input type="hidden" name="CLIENT_ACTIVE" value="off" /></p>
        <p><input type="submit" value="Créer le client" /></p>
    </form>
    <p><%= Html.ActionLink("Retour à la liste", "Index", "Client")%></p>
</asp:Content>
