<%@ Page Language="VB" %>
<%-- Access to a whole list, as error/insufficientpermissions3.aspx asks for it (AccessType View, Modify or Edit):
     the request access page takes it with no password (PasswordID 0) and the access's letter (V, M, A). --%>
<% Response.Redirect("/passwords/shared/requestaccesspopup.aspx?PasswordListID=" & HttpUtility.UrlEncode(Request.QueryString("PasswordListID")) & "&PasswordID=0&Title=&Description=&Permissions=" & If(Request.QueryString("AccessType") = "Edit", "A", Left(Request.QueryString("AccessType"), 1))) %>
