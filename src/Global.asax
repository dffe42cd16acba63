<%@ Application Codebehind="Global.asax.vb" Inherits="CoursE.MvcApplication" Language="VB" %>
