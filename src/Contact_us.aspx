<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Contact_us.aspx.vb" Inherits="Contact_us" %>
<!DOCTYPE html>
<html>
<head><title>Contact us</title></head>
<body>
<form id="Form1" runat="server">
<h1>Contact us</h1>
<p><label for="txtEmail">E-mail</label> <asp:TextBox ID="txtEmail" runat="server" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator4" runat="server" ControlToValidate="txtEmail" Display="Dynamic" ErrorMessage="Enter your e-mail." />
<asp:RegularExpressionValidator ID="RegularExpressionValidator1" runat="server" ControlToValidate="txtEmail" Display="Dynamic" ValidationExpression="[^@\s]+@[^@\s]+\.[^@\s]+" ErrorMessage="Enter a valid e-mail." /></p>
<p><label for="txtFirst">First name</label> <asp:TextBox ID="txtFirst" runat="server" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator6" runat="server" ControlToValidate="txtFirst" Display="Dynamic" ErrorMessage="Enter your first name." /></p>
<p><label for="txtLast">Last name</label> <asp:TextBox ID="txtLast" runat="server" /></p>
<p><label for="txtAdd">Address</label> <asp:TextBox ID="txtAdd" runat="server" /></p>
<p><label for="txtCity">City</label> <asp:TextBox ID="txtCity" runat="server" /></p>
<p><label for="txtState">State</label> <asp:TextBox ID="txtState" runat="server" /></p>
<p><label for="txtCountry">Country</label> <asp:TextBox ID="txtCountry" runat="server" /></p>
<p><label for="txtPin">Pin</label> <asp:TextBox ID="txtPin" runat="server" /></p>
<p><label for="txtContact">Phone</label> <asp:TextBox ID="txtContact" runat="server" /></p>
<p><label for="txtFax">Fax</label> <asp:TextBox ID="txtFax" runat="server" /></p>
<p><label for="txtFeedback">Feedback</label><br /><asp:TextBox ID="txtFeedback" runat="server" TextMode="MultiLine" Rows="5" Columns="40" /></p>
<p><asp:Button ID="btnOrder" runat="server" Text="Send" /></p>
<p><a href="default.aspx">Home</a></p>
</form>
</body>
</html>
