<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Cash_Crops.aspx.vb" Inherits="Cash_Crops" %>
<!DOCTYPE html>
<html>
<head><title>Cash Crops</title></head>
<body>
<form id="Form1" runat="server">
<h1>Cash Crops</h1>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
