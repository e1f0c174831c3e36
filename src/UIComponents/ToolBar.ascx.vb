' The toolbar user control, ~/UIComponents/ToolBar.ascx: the toolbar's container,
' with its auto-hide and caption settings, for the page's styles and scripts.
Namespace ASP
    Public Class uicomponents_toolbar_ascx
        Inherits System.Web.UI.UserControl

        Public Property Autohide As Boolean
        Public Property ShowCaption As Boolean

        Protected Overrides Sub Render(ByVal writer As System.Web.UI.HtmlTextWriter)
            writer.Write("<div id=""" & ClientID & """ class=""ToolBar"" data-autohide=""" & Autohide.ToString().ToLower() &
                         """ data-showcaption=""" & ShowCaption.ToString().ToLower() & """></div>")
        End Sub
    End Class
End Namespace
