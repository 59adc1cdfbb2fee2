' Stand-in for Telerik.Web.UI's tab strip, written from the page's calls. Each tab renders as a
' link; a click posts back, selects the tab and the page view at the same index in the
' RadMultiPage that MultiPageID names.
Imports System.Collections.ObjectModel
Imports System.Web
Imports System.Web.UI

Namespace Telerik.Web.UI

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Class RadTab
        Inherits Control

        Friend Owner As RadTabStrip

        Public Property Text As String

        Public WriteOnly Property Selected As Boolean
            Set(value As Boolean)
                If value Then Owner.SelectedIndex = Owner.Tabs.IndexOf(Me)
            End Set
        End Property

    End Class

    Public Class RadTabCollection
        Inherits Collection(Of RadTab)

        Private ReadOnly _owner As RadTabStrip

        Friend Sub New(owner As RadTabStrip)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RadTab)
            item.Owner = _owner
            MyBase.InsertItem(index, item)
        End Sub

    End Class

    Public Class RadTabStrip
        Inherits RadWebControl
        Implements IPostBackEventHandler

        Public Sub New()
            Tabs = New RadTabCollection(Me)
        End Sub

        Public ReadOnly Property Tabs As RadTabCollection

        ''' <summary>
        ''' This stub only stores Orientation and CausesValidation and reads neither. In Telerik's
        ''' RadTabStrip they set the strip's layout and whether a tab click runs page validation.
        ''' </summary>
        Public Property Orientation As TabStripOrientation

        Public Property MultiPageID As String

        Public Property CausesValidation As Boolean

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

        Public Function FindTabByText(text As String) As RadTab
            Return Tabs.FirstOrDefault(Function(tab) tab.Text = text)
        End Function

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent

            SelectedIndex = CInt(eventArgument)
            DirectCast(NamingContainer.FindControl(MultiPageID), RadMultiPage).SelectedIndex = SelectedIndex

        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)

            For i As Integer = 0 To Tabs.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Class, If(i = SelectedIndex, "rtsLink rtsSelected", "rtsLink"))
                writer.AddAttribute(HtmlTextWriterAttribute.Href, Page.ClientScript.GetPostBackClientHyperlink(Me, i.ToString()))
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Tabs(i).Text)
                writer.RenderEndTag()
                writer.Write("&nbsp; ")
            Next

        End Sub

    End Class

End Namespace
