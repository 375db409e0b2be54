''' <summary>
''' Code-behind page with no server-side logic; its markup alone renders it.
''' </summary>
Public Class Cash_Crops
    Inherits System.Web.UI.Page

End Class
