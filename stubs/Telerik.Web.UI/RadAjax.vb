' Stand-in for Telerik.Web.UI's script manager, AJAX manager and AJAX panel, written from the
' page's calls. Postbacks from inside the panel are ordinary full postbacks.
Imports System.Web
Imports System.Web.UI

Namespace Telerik.Web.UI

    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    Public Class RadAjaxManager
        Inherits RadWebControl

        ''' <summary>
        ''' The browser shows the text in an alert once the response loads.
        ''' </summary>
        Public Sub Alert(text As String)

            Page.ClientScript.RegisterStartupScript(GetType(RadAjaxManager), ClientID & "_Alert",
                "window.alert(" & HttpUtility.JavaScriptStringEncode(text, True) & ");", True)

        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub

    End Class

    Public Class RadAjaxPanel
        Inherits RadWebControl
    End Class

End Namespace
