''' <summary>
''' Code-behind page with no server-side logic; its markup alone renders it.
''' </summary>
Public Class Engineering_Project_Management
    Inherits System.Web.UI.Page

End Class
