''' <summary>
''' Code-behind page with no server-side logic; its markup alone renders it.
''' </summary>
Public Class Chemical_Reagents
    Inherits System.Web.UI.Page

End Class
