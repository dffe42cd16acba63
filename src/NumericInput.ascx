<%@ Control Language="VB" CodeBehind="NumericInput.ascx.vb" Inherits="CoursE.NumericInput" %>
<input type="number" name="<%= HttpUtility.HtmlAttributeEncode(Attributes("name")) %>" value="<%= HttpUtility.HtmlAttributeEncode(Attributes("value")) %>" />
