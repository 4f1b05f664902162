''' <summary>
''' Web Forms page class that adds no members, relying entirely on System.Web.UI.Page.
''' </summary>
Public Class PharmacyStore_StoreToStoreItemIssue
    Inherits System.Web.UI.Page
End Class
