<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Pharmaceuticals_Products.aspx.vb" Inherits="Pharmaceuticals_Products" %>
<!DOCTYPE html>
<html>
<head><title>Pharmaceuticals Products</title></head>
<body>
<form id="Form1" runat="server">
<h1>Pharmaceuticals Products</h1>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
