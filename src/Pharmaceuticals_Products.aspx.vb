''' <summary>
''' Code-behind page with no server-side logic; its markup alone renders it.
''' </summary>
Public Class Pharmaceuticals_Products
    Inherits System.Web.UI.Page

End Class
