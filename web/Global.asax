<%@ Application Inherits="ASP.global_asax" Language="VB" %>
