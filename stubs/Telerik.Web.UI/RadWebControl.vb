' Stand-in for Telerik.Web.UI's base control, written from the page's calls: a WebControl
' that renders as a div and carries a Skin name.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Class RadWebControl
        Inherits WebControl

        Public Property Skin As String

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

    End Class

End Namespace
