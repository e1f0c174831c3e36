' The alerts user control, ~/UIComponents/Alerts.ascx: the container of the alerts
' of the module it is placed in, for the page's styles and scripts.
Namespace ASP
    Public Class uicomponents_alerts_ascx
        Inherits System.Web.UI.UserControl

        Public Property CurrentModule As String

        Protected Overrides Sub Render(ByVal writer As System.Web.UI.HtmlTextWriter)
            writer.Write("<div id=""" & ClientID & """ class=""Alerts"" data-module=""" & CurrentModule & """></div>")
        End Sub
    End Class
End Namespace
