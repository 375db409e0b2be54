<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Grinding_Machine.aspx.vb" Inherits="Grinding_Machine" %>
<!DOCTYPE html>
<html>
<head><title>Grinding Machine</title></head>
<body>
<form id="Form1" runat="server">
<h1>Grinding Machine</h1>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
