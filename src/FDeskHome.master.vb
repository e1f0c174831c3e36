Partial Class FrontDesk_FDeskHome
    Inherits System.Web.UI.MasterPage

End Class
