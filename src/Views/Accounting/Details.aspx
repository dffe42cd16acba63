<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim r As CoursE.coursedata.ACCOUNTINGRow = CType(ViewData("rowaccounting"), CoursE.coursedata.ACCOUNTINGRow)
   If IsNothing(r) Then%>
<p>Compte introuvable.</p>
<% Else%>
<h2>Compte <%= Html.Encode(r.ACCOUNTING_CODE)%></h2>
<table>
<tr><td>Numéro</td><td><%= r.ACCOUNTING_ID%></td></tr>
<tr><td>Code</td><td><%= Html.Encode(r.ACCOUNTING_CODE)%></td></tr>
<tr><td>Description</td><td><%= Html.Encode(r("ACCOUNTING_DESCRIPTION"))%></td></tr>
<tr><td>Actif</td><td><%= IIf(r.ACCOUNTING_ACTIVE, "oui", "non")%></td></tr>
</table>
<% End If%>
<p><%= Html.ActionLink("Retour à la liste", "Index", "Accounting")%></p>
</asp:Content>
