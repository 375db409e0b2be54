<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Milk_Product.aspx.vb" Inherits="Milk_Product" %>
<!DOCTYPE html>
<html>
<head><title>Milk Product</title></head>
<body>
<form id="Form1" runat="server">
<h1>Milk Product</h1>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
