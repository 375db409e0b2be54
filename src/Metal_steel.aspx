<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Metal_steel.aspx.vb" Inherits="Metal_steel" %>
<!DOCTYPE html>
<html>
<head><title>Metal steel</title></head>
<body>
<form id="Form1" runat="server">
<h1>Metal steel</h1>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
