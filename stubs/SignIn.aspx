<%@ Page Inherits="SignIn" %>
