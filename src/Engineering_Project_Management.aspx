<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Engineering_Project_Management.aspx.vb" Inherits="Engineering_Project_Management" %>
<!DOCTYPE html>
<html>
<head><title>Engineering Project Management</title></head>
<body>
<form id="Form1" runat="server">
<h1>Engineering Project Management</h1>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
