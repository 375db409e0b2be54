<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="About_Us.aspx.vb" Inherits="About_Us" %>
<!DOCTYPE html>
<html>
<head><title>About Us</title></head>
<body>
<form id="Form1" runat="server">
<h1>About Us</h1>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
