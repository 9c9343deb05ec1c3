' Stand-in for Telerik.Web.UI: the combo box, written for this project from the page's calls; not the vendor's code.
' Renders a <select> (or, with CheckBoxes, a list of checkboxes) and keeps its whole item list in view state.

Namespace Telerik.Web.UI
    Public Delegate Sub RadComboBoxSelectedIndexChangedEventHandler(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs)

    ''' <summary>
    ''' In this stub the arguments carry no data, whereas Telerik's version exposes the old and new
    ''' text and value.
    ''' </summary>
    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class RadComboBoxItem
        Inherits ItemBase

        Public Property Selected As Boolean
        Public Property ToolTip As String = ""
        ''' <summary>
        ''' This is Friend in the stub, so page code cannot set it; on Telerik's item, Checked is a
        ''' public read-write property.
        ''' </summary>
        Friend Property Checked As Boolean

        Friend Function Save() As Object
            Dim attrs = Attributes.Keys.Cast(Of String)().SelectMany(Function(k) {k, Attributes(k)}).ToArray()
            Return New Object() {Text, Value, ToolTip, Selected, Checked, attrs}
        End Function

        Friend Shared Function Restore(state As Object) As RadComboBoxItem
            Dim s = CType(state, Object())
            Dim item As New RadComboBoxItem With {.Text = s(0), .Value = s(1), .ToolTip = s(2), .Selected = s(3), .Checked = s(4)}
            Dim attrs = CType(s(5), String())
            For i = 0 To attrs.Length - 1 Step 2
                item.Attributes(attrs(i)) = attrs(i + 1)
            Next
            Return item
        End Function
    End Class

    Public Class RadComboBoxItemCollection
        Inherits Collection(Of RadComboBoxItem)

        Public Function FindItemByValue(value As String) As RadComboBoxItem
            Return Me.FirstOrDefault(Function(i) i.Value = value)
        End Function
    End Class

    Public Class RadComboBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Event SelectedIndexChanged As RadComboBoxSelectedIndexChangedEventHandler

        Public ReadOnly Property Items As New RadComboBoxItemCollection
        Public Property AutoPostBack As Boolean
        Public Property CheckBoxes As Boolean
        Public Property EmptyMessage As String = ""
        Public Property Sort As RadComboBoxSort
        ' These only style the vendor's drop-down; kept, not rendered.
        Public Property Skin As String
        Public Property CausesValidation As Boolean = True
        Public Property MaxHeight As Unit
        Public Property DropDownWidth As Unit
        Public Property DropDownCssClass As String
        Public Property NoWrap As Boolean
        ''' <summary>
        ''' Filter, MarkFirstMatch and AllowCustomText are stored but ignored here. The rendered
        ''' select has no typing, filtering or free text, all of which Telerik's combo box offers.
        ''' </summary>
        Public Property Filter As RadComboBoxFilter
        Public Property MarkFirstMatch As Boolean
        Public Property AllowCustomText As Boolean
        ''' <summary>
        ''' Neither property is ever read, and the stub has no DataSource property, so items come
        ''' only from Items.Add. Telerik's control uses these two fields when binding data.
        ''' </summary>
        Public Property DataTextField As String
        Public Property DataValueField As String

        ''' <summary>The index of the first selected item, or -1; setting it selects that item only.</summary>
        Public Property SelectedIndex As Integer
            Get
                For i = 0 To Items.Count - 1
                    If Items(i).Selected Then Return i
                Next
                Return -1
            End Get
            Set(value As Integer)
                For i = 0 To Items.Count - 1
                    Items(i).Selected = (i = value)
                Next
            End Set
        End Property

        Public ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Return Items.FirstOrDefault(Function(i) i.Selected)
            End Get
        End Property

        Public ReadOnly Property SelectedValue As String
            Get
                Return If(SelectedItem?.Value, "")
            End Get
        End Property

        Public ReadOnly Property CheckedItems As IList(Of RadComboBoxItem)
            Get
                Return Items.Where(Function(i) i.Checked).ToList()
            End Get
        End Property

        ''' <summary>Orders the items by text when Sort is Ascending.</summary>
        Public Sub SortItems()
            If Sort = RadComboBoxSort.None Then Return
            Dim sorted = Items.OrderBy(Function(i) i.Text, StringComparer.CurrentCulture).ToList()
            Items.Clear()
            sorted.ForEach(AddressOf Items.Add)
        End Sub

        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), Items.Select(Function(i) i.Save()).ToArray())
        End Function

        Protected Overrides Sub LoadViewState(state As Object)
            Dim p = CType(state, Pair)
            MyBase.LoadViewState(p.First)
            Items.Clear()
            For Each s In CType(p.Second, Object())
                Items.Add(RadComboBoxItem.Restore(s))
            Next
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            ' Ticked boxes are posted only when ticked, so the post is read even without the field.
            Page.RegisterRequiresPostBack(Me)
        End Sub

        Public Function LoadPostData(key As String, post As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim values = If(post.GetValues(key), New String() {})
            If CheckBoxes Then
                For Each item In Items
                    item.Checked = values.Contains(item.Value)
                Next
                Return False
            End If
            If values.Length = 0 Then Return False
            Dim old = SelectedIndex
            SelectedIndex = Items.IndexOf(Items.FindItemByValue(values(0)))
            Return SelectedIndex <> old
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs())
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return If(CheckBoxes, HtmlTextWriterTag.Div, HtmlTextWriterTag.Select)
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(w As HtmlTextWriter)
            MyBase.AddAttributesToRender(w)
            If CheckBoxes Then Return
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If AutoPostBack Then w.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(Me, ""))
        End Sub

        Protected Overrides Sub RenderContents(w As HtmlTextWriter)
            If CheckBoxes Then
                ' A drop-down: the summary shows the ticked items (or EmptyMessage); the list opens over the page.
                w.RenderBeginTag("details")
                w.AddStyleAttribute(HtmlTextWriterStyle.Cursor, "pointer")
                w.RenderBeginTag("summary")
                w.WriteEncodedText(If(CheckedItems.Count = 0, EmptyMessage, String.Join(", ", CheckedItems.Select(Function(i) i.Text))))
                w.RenderEndTag()
                w.AddStyleAttribute(HtmlTextWriterStyle.Position, "absolute")
                w.AddStyleAttribute(HtmlTextWriterStyle.ZIndex, "10")
                w.AddStyleAttribute(HtmlTextWriterStyle.BackgroundColor, "white")
                w.AddStyleAttribute("border", "1px solid #c1c1c1")
                w.AddStyleAttribute(HtmlTextWriterStyle.Padding, "4px")
                If Not MaxHeight.IsEmpty Then w.AddStyleAttribute("max-height", MaxHeight.ToString())
                w.AddStyleAttribute(HtmlTextWriterStyle.OverflowY, "auto")
                w.RenderBeginTag(HtmlTextWriterTag.Div)
                For Each item In Items
                    If item.ToolTip <> "" Then w.AddAttribute(HtmlTextWriterAttribute.Title, item.ToolTip)
                    w.RenderBeginTag(HtmlTextWriterTag.Label)
                    w.AddAttribute(HtmlTextWriterAttribute.Type, "checkbox")
                    w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
                    w.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
                    If item.Checked Then w.AddAttribute(HtmlTextWriterAttribute.Checked, "checked")
                    w.RenderBeginTag(HtmlTextWriterTag.Input)
                    w.RenderEndTag()
                    w.WriteEncodedText(item.Text)
                    w.RenderEndTag()
                    w.WriteBreak()
                Next
                w.RenderEndTag()
                w.RenderEndTag()
            Else
                If EmptyMessage <> "" AndAlso SelectedIndex < 0 Then RenderOption(w, EmptyMessage, "", True, "")
                For Each item In Items
                    RenderOption(w, item.Text, item.Value, item.Selected, item.ToolTip)
                Next
            End If
        End Sub

        Private Shared Sub RenderOption(w As HtmlTextWriter, text As String, value As String, selected As Boolean, toolTip As String)
            w.AddAttribute(HtmlTextWriterAttribute.Value, value)
            If selected Then w.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
            If toolTip <> "" Then w.AddAttribute(HtmlTextWriterAttribute.Title, toolTip)
            w.RenderBeginTag(HtmlTextWriterTag.Option)
            w.WriteEncodedText(text)
            w.RenderEndTag()
        End Sub
    End Class
End Namespace
