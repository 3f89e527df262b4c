' Stand-in for Telerik.Web.UI (a commercial library no registry serves), written for this project:
' only the classes and members that the Feature Access page calls, doing their work with plain
' ASP.NET postbacks (no AJAX). A tab click posts back and shows that tab's page view.
Imports System.Collections.Specialized

Namespace Telerik.Web.UI

    ''' <summary>Script manager: the page needs it in its form; plain postbacks need no scripts.</summary>
    Public Class RadScriptManager
        Inherits Control
    End Class

    ''' <summary>Runs the scripts that the server adds to ResponseScripts when the response loads.</summary>
    Public Class RadAjaxManager
        Inherits Control

        Public ReadOnly Property ResponseScripts As New StringCollection

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            For Each script In ResponseScripts
                writer.Write("<script type=""text/javascript"">" & script & "</script>")
            Next
        End Sub
    End Class

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class RadPageView
        Inherits Panel
    End Class

    ''' <summary>Holds page views and renders only the selected one.</summary>
    Public Class RadMultiPage
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return If(CType(ViewState("SelectedIndex"), Integer?), 0)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Public ReadOnly Property PageViews As List(Of RadPageView)
            Get
                Return Controls.OfType(Of RadPageView)().ToList()
            End Get
        End Property

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim views = PageViews
            If SelectedIndex >= 0 AndAlso SelectedIndex < views.Count Then views(SelectedIndex).RenderControl(writer)
        End Sub
    End Class

    Public Class RadTab
        Public Property Text As String
        Public Property PageViewID As String
    End Class

    Public Class RadTabCollection
        Inherits List(Of RadTab)
    End Class

    ''' <summary>Renders its tabs as postback links; a click selects the tab and its page view.</summary>
    Public Class RadTabStrip
        Inherits WebControl
        Implements IPostBackEventHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public ReadOnly Property Tabs As New RadTabCollection
        Public Property MultiPageID As String

        Public Property SelectedIndex As Integer
            Get
                Return If(CType(ViewState("SelectedIndex"), Integer?), 0)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            SelectedIndex = Integer.Parse(eventArgument)
            Dim multiPage = TryCast(NamingContainer.FindControl(MultiPageID), RadMultiPage)
            If multiPage Is Nothing Then Return
            Dim view = multiPage.PageViews.FindIndex(Function(v) v.ID = Tabs(SelectedIndex).PageViewID)
            multiPage.SelectedIndex = If(view >= 0, view, SelectedIndex)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For i = 0 To Tabs.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Class, If(i = SelectedIndex, "rtsLink rtsSelected", "rtsLink"))
                writer.AddAttribute(HtmlTextWriterAttribute.Href, Page.ClientScript.GetPostBackClientHyperlink(Me, i.ToString()))
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Tabs(i).Text)
                writer.RenderEndTag()
                writer.Write(" ")
            Next
        End Sub
    End Class

End Namespace
