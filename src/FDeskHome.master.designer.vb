Partial Public Class FrontDesk_FDeskHome

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents head As Global.System.Web.UI.WebControls.ContentPlaceHolder
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents ScriptManager1 As Global.System.Web.UI.ScriptManager
    Protected WithEvents alert1 As Global.ASP.uicomponents_alerts_ascx
    Protected WithEvents lblHospital As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents lblHospitalAddress As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents menuContainer As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents hdnUserCode As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents ToolBar1 As Global.ASP.uicomponents_toolbar_ascx
    Protected WithEvents ContentPlaceHolder1 As Global.System.Web.UI.WebControls.ContentPlaceHolder
    Protected WithEvents DdlOutLet As Global.System.Web.UI.WebControls.DropDownList
End Class
