<%@ Application Codebehind="Global.asax.vb" Inherits="CustomerServiceLog.Global_asax" Language="VB" %>
