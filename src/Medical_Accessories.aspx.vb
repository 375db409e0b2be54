''' <summary>
''' Code-behind page with no server-side logic; its markup alone renders it.
''' </summary>
Public Class Medical_Accessories
    Inherits System.Web.UI.Page

End Class
