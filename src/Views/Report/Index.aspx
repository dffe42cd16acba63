<%@ Page Title="" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Rapports</h2>
<ul>
<li><%= Html.ActionLink("Ventes", "Sales", "Report")%></li>
<li><%= Html.ActionLink("Transactions du jour", "ListTransactions", "Report")%></li>
<li><%= Html.ActionLink("Transactions par client", "ClientTransactions", "Report")%></li>
<li><%= Html.ActionLink("Ventes par article", "ItemSales", "Report")%></li>
</ul>
</asp:Content>
