<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim r As CoursE.coursedata.venueRow = CType(ViewData("rowvenue"), CoursE.coursedata.venueRow)
   If IsNothing(r) Then%>
<p>Lieu introuvable.</p>
<% Else%>
<h2>Lieu <%= Html.Encode(r.VENUE_CODE)%></h2>
<table>
<tr><td>Code</td><td><%= Html.Encode(r.VENUE_CODE)%></td></tr>
<tr><td>Description</td><td><%= Html.Encode(r.VENUE_DESCRIPTION)%></td></tr>
<tr><td>Adresse</td><td><%= Html.Encode(r.VENUE_ADDRESS)%></td></tr>
<tr><td>Site web</td><td><%= Html.Encode(r.VENUE_URL)%></td></tr>
<tr><td>Actif</td><td><%= IIf(r.VENUE_ACTIVE, "oui", "non")%></td></tr>
</table>
<% End If%>
<p><%= Html.ActionLink("Retour à la liste", "IndexVenue", "Course")%></p>
</asp:Content>
