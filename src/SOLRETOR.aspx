<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="SOLRETOR.aspx.vb" Inherits="SOLRETOR" %>
<!DOCTYPE html>
<html>
<head><title>SOLRETOR</title></head>
<body>
<form id="Form1" runat="server">
<h1>SOLRETOR</h1>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
