<%@ Application Codebehind="Global.asax.vb" Inherits="ValbeLix.WebApiApplication" Language="VB" %>
