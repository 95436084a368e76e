Namespace ASP
' ~/UIComponents/ToolBar.ascx: the page's actions, each calling the content page's ToolBarClick where it has one.
Public Class uicomponents_toolbar_ascx
    Inherits UserControl

    Public Property Autohide As Boolean
    Public Property ShowCaption As Boolean

    Protected Overrides Sub Render(writer As HtmlTextWriter)
        writer.Write("<div id=""{0}""", ClientID)
        ' Autohide leaves the bar invisible, though still present and clickable, until the mouse
        ' is over it.
        If Autohide Then writer.Write(" style=""opacity: 0;"" onmouseover=""this.style.opacity = 1;"" onmouseout=""this.style.opacity = 0;""")
        writer.Write(">")
        For Each action In {"New", "Save", "Clear", "Print"}
            ' ShowCaption decides whether the action name is the button's visible label (value) or
            ' only its tooltip (title). The same name is passed to ToolBarClick, which is called
            ' only when the page defines a function of that name.
            writer.Write("<input type=""button"" {0}=""{1}"" onclick=""if (typeof ToolBarClick == 'function') ToolBarClick('{1}');"" />",
                         If(ShowCaption, "value", "title"), action)
        Next
        writer.Write("</div>")
    End Sub
End Class
End Namespace
