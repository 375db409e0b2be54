<%@ Page Language="vb" %>
<!DOCTYPE html>
<html>
<head><title>Home</title></head>
<body>
<h1>Home</h1>
<ul>
<li><a href="About_Us.aspx">About Us</a></li>
<li><a href="Books_on_various_Subject.aspx">Books on various Subject</a></li>
<li><a href="Cash_Crops.aspx">Cash Crops</a></li>
<li><a href="Chemical_Reagents.aspx">Chemical Reagents</a></li>
<li><a href="Engineering_Project_Management.aspx">Engineering Project Management</a></li>
<li><a href="Farm_machinery.aspx">Farm machinery</a></li>
<li><a href="Grinding_Machine.aspx">Grinding Machine</a></li>
<li><a href="Lathe_machine.aspx">Lathe machine</a></li>
<li><a href="Medical_Accessories.aspx">Medical Accessories</a></li>
<li><a href="Metal_steel.aspx">Metal steel</a></li>
<li><a href="Milk_Product.aspx">Milk Product</a></li>
<li><a href="Pharmaceuticals_Products.aspx">Pharmaceuticals Products</a></li>
<li><a href="Printing_Solution.aspx">Printing Solution</a></li>
<li><a href="SOLRETOR.aspx">SOLRETOR</a></li>
<li><a href="Textile_machinery.aspx">Textile machinery</a></li>
<li><a href="Contact_us.aspx">Contact us</a></li>
</ul>
</body>
</html>
