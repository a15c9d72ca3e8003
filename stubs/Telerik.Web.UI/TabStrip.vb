' Stand-in for Telerik's RadTabStrip, RadMultiPage and RadPageView: tab i shows page view i; the tab strip posts the
' selected index back in a hidden field, and selects the same page view, so the selection survives postbacks.
Imports System.Collections.Specialized

Namespace Telerik.Web.UI

    ''' <summary>
    ''' The hidden field named by the strip's UniqueID carries the selected index. LoadPostData
    ''' copies that index into both the strip and its multipage, and each page view sets its display
    ''' from that index. Orientation is stored but ignored: tabs are always written as one
    ''' horizontal list, unlike the real strip's vertical layouts.
    ''' </summary>
    Public Enum TabStripOrientation
        HorizontalTop
        HorizontalBottom
        VerticalLeft
        VerticalRight
    End Enum

    Public Class RadTab
        Inherits Control

        Friend Owner As RadTabStrip
        Public Property Text As String = ""

        Public Property Selected As Boolean
            Get
                Return Owner IsNot Nothing AndAlso Owner.SelectedIndex = Owner.Tabs.IndexOf(Me)
            End Get
            Set(value As Boolean)
                If value Then Owner.SelectedIndex = Owner.Tabs.IndexOf(Me)
            End Set
        End Property
    End Class

    Public Class RadTabCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadTab)

        Private ReadOnly _owner As RadTabStrip

        Friend Sub New(owner As RadTabStrip)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RadTab)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
        End Sub
    End Class

    Public Class RadTabStrip
        Inherits ControlItemContainer
        Implements IPostBackDataHandler

        Public Sub New()
            Tabs = New RadTabCollection(Me)
        End Sub

        Public ReadOnly Property Tabs As RadTabCollection
        Public Property Orientation As TabStripOrientation
        Public Property MultiPageID As String

        Public Property SelectedIndex As Integer
            Get
                Return If(ViewState("SelectedIndex"), -1)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Public Function FindTabByText(text As String) As RadTab
            Return Tabs.FirstOrDefault(Function(tab) tab.Text = text)
        End Function

        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), Tabs.Select(Function(tab) tab.Visible).ToArray())
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim state = DirectCast(savedState, Pair)
            MyBase.LoadViewState(state.First)
            Dim visible = DirectCast(state.Second, Boolean())
            For i = 0 To Math.Min(visible.Length, Tabs.Count) - 1
                Tabs(i).Visible = visible(i)
            Next
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            RegisterClientHelpers()
        End Sub

        Private ReadOnly Property MultiPage As RadMultiPage
            Get
                Return If(String.IsNullOrEmpty(MultiPageID), Nothing, TryCast(NamingContainer.FindControl(MultiPageID), RadMultiPage))
            End Get
        End Property

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim index As Integer
            If Integer.TryParse(postCollection(UniqueID), index) Then
                SelectedIndex = index
                If MultiPage IsNot Nothing Then MultiPage.SelectedIndex = index
            End If
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            Dim multiPageClientID = If(MultiPage Is Nothing, "", MultiPage.ClientID)
            writer.Write("<div id=""" & ClientID & """ class=""RadTabStrip""><input type=""hidden"" id=""" & ClientID & "_state"" name=""" & UniqueID & """ value=""" & SelectedIndex & """ /><ul class=""rtsUL"">")
            For i = 0 To Tabs.Count - 1
                If Not Tabs(i).Visible Then Continue For
                writer.Write("<li class=""rtsLI""><a href=""#"" data-index=""" & i & """ class=""rtsLink" & If(i = SelectedIndex, " rtsSelected", "") &
                             """ onclick=""return telerikSelectTab('" & ClientID & "', " & i & ", '" & multiPageClientID & "');"">" & HttpUtility.HtmlEncode(Tabs(i).Text) & "</a></li>")
            Next
            writer.Write("</ul></div>")
        End Sub
    End Class

    Public Class RadPageView
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
            CssClass = "rmpView"
        End Sub

        Public Property Selected As Boolean
            Get
                Dim multiPage = TryCast(Parent, RadMultiPage)
                Return multiPage IsNot Nothing AndAlso multiPage.PageViews.IndexOf(Me) = multiPage.SelectedIndex
            End Get
            Set(value As Boolean)
                Dim multiPage = TryCast(Parent, RadMultiPage)
                If value AndAlso multiPage IsNot Nothing Then multiPage.SelectedIndex = multiPage.PageViews.IndexOf(Me)
            End Set
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddStyleAttribute(HtmlTextWriterStyle.Display, If(Selected, "block", "none"))
        End Sub
    End Class

    Public Class RadMultiPage
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return If(ViewState("SelectedIndex"), -1)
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

        Public Function FindPageViewByID(id As String) As RadPageView
            Return PageViews.FirstOrDefault(Function(view) view.ID = id)
        End Function


    End Class

End Namespace
