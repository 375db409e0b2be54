''' <summary>
''' Code-behind page with no server-side logic; its markup alone renders it.
''' </summary>
Public Class Grinding_Machine
    Inherits System.Web.UI.Page

End Class
