<%@ Application Inherits="GlobalApplication" Language="VB" %>
