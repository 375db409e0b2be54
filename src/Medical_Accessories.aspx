<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Medical_Accessories.aspx.vb" Inherits="Medical_Accessories" %>
<!DOCTYPE html>
<html>
<head><title>Medical Accessories</title></head>
<body>
<form id="Form1" runat="server">
<h1>Medical Accessories</h1>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
