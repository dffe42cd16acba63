<%@ Control Language="VB" CodeBehind="TimePicker1.ascx.vb" Inherits="CoursE.TimePicker1" %>
<input type="text" name="<%= HttpUtility.HtmlAttributeEncode(Name) %>" value="<%= Hour %>:<%= Minute.ToString("00") %>" size="5" title="heure:minute" />
