' Stand-in for Telerik.Web.UI's multipage and page views, written from the page's calls. The
' multipage renders only its selected page view.
Imports System.Web.UI

Namespace Telerik.Web.UI

    Public Class RadMultiPage
        Inherits RadWebControl

        ''' <summary>
        ''' Kept in view state, so a selection survives postbacks.
        ''' </summary>
        Public Property SelectedIndex As Integer
            Get
                Return If(ViewState("SelectedIndex"), 0)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Friend ReadOnly Property PageViews As List(Of RadPageView)
            Get
                Return Controls.OfType(Of RadPageView)().ToList()
            End Get
        End Property

        Public Function FindPageViewByID(id As String) As RadPageView
            Return PageViews.FirstOrDefault(Function(view) view.ID = id)
        End Function

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            PageViews(SelectedIndex).RenderControl(writer)
        End Sub

    End Class

    Public Class RadPageView
        Inherits Control

        Public WriteOnly Property Selected As Boolean
            Set(value As Boolean)
                Dim multiPage = DirectCast(Parent, RadMultiPage)
                If value Then multiPage.SelectedIndex = multiPage.PageViews.IndexOf(Me)
            End Set
        End Property

    End Class

End Namespace
