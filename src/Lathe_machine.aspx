<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Lathe_machine.aspx.vb" Inherits="Lathe_machine" %>
<!DOCTYPE html>
<html>
<head><title>Lathe machine</title></head>
<body>
<form id="Form1" runat="server">
<h1>Lathe machine</h1>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
