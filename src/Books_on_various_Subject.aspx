<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Books_on_various_Subject.aspx.vb" Inherits="Books_on_various_Subject" %>
<!DOCTYPE html>
<html>
<head><title>Books on various Subject</title></head>
<body>
<form id="Form1" runat="server">
<h1>Books on various Subject</h1>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
