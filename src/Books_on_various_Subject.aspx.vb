''' <summary>
''' Code-behind page with no server-side logic; its markup alone renders it.
''' </summary>
Public Class Books_on_various_Subject
    Inherits System.Web.UI.Page

End Class
