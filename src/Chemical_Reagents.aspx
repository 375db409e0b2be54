<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Chemical_Reagents.aspx.vb" Inherits="Chemical_Reagents" %>
<!DOCTYPE html>
<html>
<head><title>Chemical Reagents</title></head>
<body>
<form id="Form1" runat="server">
<h1>Chemical Reagents</h1>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
