<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Printing_Solution.aspx.vb" Inherits="Printing_Solution" %>
<!DOCTYPE html>
<html>
<head><title>Printing Solution</title></head>
<body>
<form id="Form1" runat="server">
<h1>Printing Solution</h1>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
