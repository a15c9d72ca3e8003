' Stand-in for Telerik's RadComboBox: a <select> (or a checkbox list) that keeps its items in view state.
Imports System.Collections.Specialized

Namespace Telerik.Web.UI

    Public Enum RadComboBoxSort
        None
        Ascending
        Descending
    End Enum

    Public Class RadComboBoxItem
        Inherits Control

        Private _selected As Boolean
        Friend Owner As RadComboBoxItemCollection

        Public Sub New()
        End Sub

        Public Sub New(text As String)
            Me.Text = text
        End Sub

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ToolTip As String = ""
        ''' <summary>
        ''' ImageUrl is kept in view state but never rendered. Telerik's RadComboBox shows the image
        ''' beside the item text.
        ''' </summary>
        Public Property ImageUrl As String = ""
        Public Property Enabled As Boolean = True
        Public Property Checked As Boolean

        ''' <summary>One item of a combo is selected at a time: selecting this one clears the others.</summary>
        Public Property Selected As Boolean
            Get
                Return _selected
            End Get
            Set(value As Boolean)
                If value AndAlso Owner IsNot Nothing Then
                    For Each item In Owner
                        item._selected = False
                    Next
                End If
                _selected = value
            End Set
        End Property

        Friend Function SaveState() As Object
            Return New Object() {Text, Value, ToolTip, ImageUrl, Enabled, Checked, _selected, Visible}
        End Function

        Friend Shared Function FromState(state As Object()) As RadComboBoxItem
            Dim item As New RadComboBoxItem(CStr(state(0)), CStr(state(1)))
            item.ToolTip = CStr(state(2))
            item.ImageUrl = CStr(state(3))
            item.Enabled = CBool(state(4))
            item.Checked = CBool(state(5))
            item._selected = CBool(state(6))
            item.Visible = CBool(state(7))
            Return item
        End Function
    End Class

    Public Class RadComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadComboBoxItem)

        Protected Overrides Sub InsertItem(index As Integer, item As RadComboBoxItem)
            MyBase.InsertItem(index, item)
            item.Owner = Me
            If item.Selected Then item.Selected = True
        End Sub

        Public Function FindItemByText(text As String) As RadComboBoxItem
            Return Me.FirstOrDefault(Function(item) item.Text = text)
        End Function

        Public Function FindItemByValue(value As String) As RadComboBoxItem
            Return Me.FirstOrDefault(Function(item) item.Value = value)
        End Function

        Public Sub Sort()
            Dim sorted = Me.OrderBy(Function(item) item.Text, StringComparer.CurrentCulture).ToList()
            MyBase.Items.Clear()
            For Each entry In sorted
                MyBase.Items.Add(entry)
            Next
        End Sub
    End Class

    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs

        Public Sub New(text As String, oldText As String, value As String, oldValue As String)
            Me.Text = text
            Me.OldText = oldText
            Me.Value = value
            Me.OldValue = oldValue
        End Sub

        Public ReadOnly Property Text As String
        Public ReadOnly Property OldText As String
        Public ReadOnly Property Value As String
        Public ReadOnly Property OldValue As String
    End Class

    Public Class RadComboBox
        Inherits ControlItemContainer
        Implements IPostBackDataHandler

        Private _changedFrom As RadComboBoxItem

        Public Event SelectedIndexChanged As EventHandler(Of RadComboBoxSelectedIndexChangedEventArgs)

        Public ReadOnly Property Items As New RadComboBoxItemCollection
        Public Property AutoPostBack As Boolean
        Public Property CheckBoxes As Boolean
        ''' <summary>
        ''' This stub never reads it and draws no check-all box. Telerik's RadComboBox adds one
        ''' above the items when this is true.
        ''' </summary>
        Public Property EnableCheckAllItemsCheckBox As Boolean
        ''' <summary>
        ''' MaxHeight, DropDownWidth and DropDownCssClass are only stored, because this stub has no
        ''' drop-down to size or style. Telerik's RadComboBox applies them to its drop-down.
        ''' </summary>
        Public Property MaxHeight As Unit
        Public Property DropDownWidth As Unit
        Public Property DropDownCssClass As String
        Public Property Sort As RadComboBoxSort

        Public Property SelectedIndex As Integer
            Get
                For i = 0 To Items.Count - 1
                    If Items(i).Selected Then Return i
                Next
                Return -1
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Items.Count Then
                    Items(value).Selected = True
                Else
                    For Each item In Items
                        item.Selected = False
                    Next
                End If
            End Set
        End Property

        Public ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Dim index = SelectedIndex
                Return If(index < 0, Nothing, Items(index))
            End Get
        End Property

        ''' <summary>Selects the item with this value; a value that no item has leaves the selection as it is.</summary>
        Public Property SelectedValue As String
            Get
                Return If(SelectedItem Is Nothing, "", SelectedItem.Value)
            End Get
            Set(value As String)
                Dim item = Items.FindItemByValue(If(value, ""))
                If item IsNot Nothing Then item.Selected = True
            End Set
        End Property

        Public Property Text As String
            Get
                Return If(SelectedItem Is Nothing, "", SelectedItem.Text)
            End Get
            Set(value As String)
                Dim item = Items.FindItemByText(value)
                If item IsNot Nothing Then item.Selected = True
            End Set
        End Property

        Public ReadOnly Property CheckedItems As IList(Of RadComboBoxItem)
            Get
                Return Items.Where(Function(item) item.Checked).ToList()
            End Get
        End Property

        Public Function FindItemByText(text As String) As RadComboBoxItem
            Return Items.FindItemByText(text)
        End Function

        Public Function FindItemByValue(value As String) As RadComboBoxItem
            Return Items.FindItemByValue(value)
        End Function

        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), Items.Select(Function(item) item.SaveState()).ToArray())
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim state = DirectCast(savedState, Pair)
            MyBase.LoadViewState(state.First)
            Items.Clear()
            For Each itemState As Object() In DirectCast(state.Second, Object())
                Items.Add(RadComboBoxItem.FromState(itemState))
            Next
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            ' Descending is ignored and leaves the items in their order. Telerik's RadComboBox
            ' sorts them in reverse order for it.
            If Sort = RadComboBoxSort.Ascending Then Items.Sort()
            Page.RegisterRequiresPostBack(Me)
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(UniqueID)
            If posted Is Nothing Then Return False
            If CheckBoxes Then
                For i = 0 To Items.Count - 1
                    If Items(i).Visible AndAlso Items(i).Enabled Then Items(i).Checked = postCollection(UniqueID & "$" & i) IsNot Nothing
                Next
                Return False
            End If
            Dim item = Items.FindItemByValue(posted)
            If item Is Nothing OrElse item Is SelectedItem Then Return False
            _changedFrom = If(SelectedItem, New RadComboBoxItem())
            item.Selected = True
            Return AutoPostBack
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs(Text, _changedFrom.Text, SelectedValue, _changedFrom.Value))
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            AddAttributesToRender(writer)
            If CheckBoxes Then
                writer.RenderBeginTag(HtmlTextWriterTag.Div)
                ' The hidden field tells a post with no box ticked from a post of a disabled list.
                If Enabled Then writer.Write("<input type=""hidden"" name=""" & UniqueID & """ value="""" />")
                For i = 0 To Items.Count - 1
                    Dim item = Items(i)
                    If Not item.Visible Then Continue For
                    writer.Write("<label title=""" & HttpUtility.HtmlAttributeEncode(item.ToolTip) & """><input type=""checkbox"" name=""" & UniqueID & "$" & i & """" &
                                 If(item.Checked, " checked=""checked""", "") & If(item.Enabled AndAlso Enabled, "", " disabled=""disabled""") & " />" &
                                 HttpUtility.HtmlEncode(item.Text) & "</label><br />")
                Next
                writer.RenderEndTag()
                Return
            End If
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If AutoPostBack Then writer.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(Me, ""))
            writer.RenderBeginTag(HtmlTextWriterTag.Select)
            For Each item In Items
                If Not item.Visible Then Continue For
                writer.Write("<option value=""" & HttpUtility.HtmlAttributeEncode(item.Value) & """" & If(item.Selected, " selected=""selected""", "") &
                             If(item.Enabled, "", " disabled=""disabled""") & If(item.ToolTip <> "", " title=""" & HttpUtility.HtmlAttributeEncode(item.ToolTip) & """", "") & ">" &
                             HttpUtility.HtmlEncode(item.Text) & "</option>")
            Next
            writer.RenderEndTag()
        End Sub
    End Class

End Namespace
