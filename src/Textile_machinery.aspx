<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Textile_machinery.aspx.vb" Inherits="Textile_machinery" %>
<!DOCTYPE html>
<html>
<head><title>Textile machinery</title></head>
<body>
<form id="Form1" runat="server">
<h1>Textile machinery</h1>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
