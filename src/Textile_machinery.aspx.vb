''' <summary>
''' Code-behind page with no server-side logic; its markup alone renders it.
''' </summary>
Public Class Textile_machinery
    Inherits System.Web.UI.Page

End Class
