<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Farm_machinery.aspx.vb" Inherits="Farm_machinery" %>
<!DOCTYPE html>
<html>
<head><title>Farm machinery</title></head>
<body>
<form id="Form1" runat="server">
<h1>Farm machinery</h1>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
