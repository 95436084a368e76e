Namespace ASP
' ~/UIComponents/Alerts.ascx: the alerts of the current module, from App_Data/Alerts.xml.
Public Class uicomponents_alerts_ascx
    Inherits UserControl

    Public Property CurrentModule As String

    Protected Overrides Sub Render(writer As HtmlTextWriter)
        ' Alerts.xml is read again on every render, keeping only the elements whose Module
        ' attribute equals CurrentModule, in file order.
        Dim alerts = XElement.Load(Server.MapPath("~/App_Data/Alerts.xml")).Elements().Where(Function(alert) alert.@Module = CurrentModule).ToList()
        ' When no alert matches, nothing at all is written, not even an empty div.
        If alerts.Count = 0 Then Return
        writer.Write("<div id=""{0}""><ul>", ClientID)
        For Each alert In alerts
            ' Messages are HTML-encoded, so any markup in Alerts.xml appears as text.
            writer.Write("<li>{0}</li>", HttpUtility.HtmlEncode(alert.@Message))
        Next
        writer.Write("</ul></div>")
    End Sub
End Class
End Namespace
