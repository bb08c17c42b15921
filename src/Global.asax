<%@ Application Language="C#" Inherits="ZaldaLin.ASP.global_asax" %>
