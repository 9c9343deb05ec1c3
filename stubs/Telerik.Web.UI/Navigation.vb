' Stand-in for Telerik.Web.UI: menu, tab strip and multi-page, written for this project from the page's calls;
' not the vendor's code. The menu is a list of links that post back, its child groups opening on click; the tabs
' switch page views in the browser.

Namespace Telerik.Web.UI
    Public Delegate Sub RadMenuEventHandler(sender As Object, e As RadMenuEventArgs)

    Public Class RadMenuEventArgs
        Inherits EventArgs

        Public ReadOnly Property Item As RadMenuItem

        Public Sub New(item As RadMenuItem)
            Me.Item = item
        End Sub
    End Class

    Public Class MenuItemGroupSettings
        Public Property OffsetX As Integer
        Public Property OffsetY As Integer
    End Class

    Public Class RadMenuItem
        Inherits ItemBase

        Public ReadOnly Property Items As New RadMenuItemCollection
        Public Property PostBack As Boolean = True
        Public Property ImageUrl As String = ""
        ' These only style the vendor's menu; kept, not rendered.
        Public Property HoveredImageUrl As String
        Public Property ExpandedImageUrl As String
        Public Property FocusedCssClass As String
        Public ReadOnly Property GroupSettings As New MenuItemGroupSettings
    End Class

    Public Class RadMenuItemCollection
        Inherits Collection(Of RadMenuItem)
    End Class

    ''' <summary>Clicking an item with PostBack posts __doPostBack(UniqueID, "i:j:...") and raises ItemClick.</summary>
    Public Class RadMenu
        Inherits WebControl
        Implements IPostBackEventHandler

        Public Event ItemClick As RadMenuEventHandler

        Public ReadOnly Property Items As New RadMenuItemCollection
        Public Property CausesValidation As Boolean = True
        ' These only style or script the vendor's menu; kept, not used.
        Public Property Skin As String
        Public Property OnClientItemClicking As String
        Public Property ClickToOpen As Boolean
        Public ReadOnly Property ExpandAnimation As New AnimationSettings
        Public ReadOnly Property CollapseAnimation As New AnimationSettings

        Public Function FindItemByText(text As String) As RadMenuItem
            Return AllItems(Items).FirstOrDefault(Function(i) i.Text = text)
        End Function

        Private Shared Iterator Function AllItems(list As RadMenuItemCollection) As IEnumerable(Of RadMenuItem)
            For Each item In list
                Yield item
                For Each child In AllItems(item.Items)
                    Yield child
                Next
            Next
        End Function

        ' The items are built in markup each request; only their values (set while binding) are kept.
        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), AllItems(Items).Select(Function(i) i.Value).ToArray())
        End Function

        Protected Overrides Sub LoadViewState(state As Object)
            Dim p = CType(state, Pair)
            MyBase.LoadViewState(p.First)
            Dim values = CType(p.Second, String())
            Dim all = AllItems(Items).ToList()
            For i = 0 To Math.Min(all.Count, values.Length) - 1
                all(i).Value = values(i)
            Next
        End Sub

        Public Sub RaisePostBackEvent(argument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim item As RadMenuItem = Nothing
            Dim level = Items
            For Each index In argument.Split(":"c)
                item = level(Integer.Parse(index))
                level = item.Items
            Next
            If CausesValidation Then Page.Validate()
            RaiseEvent ItemClick(Me, New RadMenuEventArgs(item))
        End Sub

        Protected Overrides Sub Render(w As HtmlTextWriter)
            w.AddAttribute(HtmlTextWriterAttribute.Id, ClientID)
            Attributes.AddAttributes(w)
            RenderItems(w, Items, "")
        End Sub

        Private Sub RenderItems(w As HtmlTextWriter, list As RadMenuItemCollection, path As String)
            w.AddStyleAttribute(HtmlTextWriterStyle.ListStyleType, "none")
            w.AddStyleAttribute(HtmlTextWriterStyle.Margin, "0")
            w.AddStyleAttribute(HtmlTextWriterStyle.Padding, If(path = "", "0", "4px"))
            If path <> "" Then
                ' A child group opens over the page when its parent item is clicked.
                w.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
                w.AddStyleAttribute(HtmlTextWriterStyle.Position, "absolute")
                w.AddStyleAttribute(HtmlTextWriterStyle.ZIndex, "10")
                w.AddStyleAttribute(HtmlTextWriterStyle.BackgroundColor, "white")
                w.AddStyleAttribute("border", "1px solid #c1c1c1")
            End If
            w.RenderBeginTag(HtmlTextWriterTag.Ul)
            For i = 0 To list.Count - 1
                Dim item = list(i)
                Dim itemPath = path & i
                item.Attributes.AddAttributes(w)
                w.RenderBeginTag(HtmlTextWriterTag.Li)
                w.AddAttribute(HtmlTextWriterAttribute.Href, "#")
                w.AddAttribute(HtmlTextWriterAttribute.Onclick,
                    If(item.PostBack, Page.ClientScript.GetPostBackEventReference(Me, itemPath) & ";", "") &
                    If(item.Items.Count > 0, "var g=this.parentNode.getElementsByTagName('ul')[0];g.style.display=g.style.display=='none'?'block':'none';", "") &
                    "return false;")
                w.RenderBeginTag(HtmlTextWriterTag.A)
                If item.ImageUrl <> "" Then
                    w.AddAttribute(HtmlTextWriterAttribute.Src, ResolveClientUrl(item.ImageUrl))
                    w.AddAttribute(HtmlTextWriterAttribute.Alt, item.Text)
                    w.RenderBeginTag(HtmlTextWriterTag.Img)
                    w.RenderEndTag()
                End If
                w.WriteEncodedText(item.Text)
                w.RenderEndTag()
                If item.Items.Count > 0 Then RenderItems(w, item.Items, itemPath & ":")
                w.RenderEndTag()
            Next
            w.RenderEndTag()
        End Sub
    End Class

    Public Class RadTab
        Inherits ItemBase
    End Class

    Public Class RadTabCollection
        Inherits Collection(Of RadTab)
    End Class

    ''' <summary>
    ''' Links that show one page view of the RadMultiPage named by MultiPageID and hide the others, in the browser.
    ''' The chosen index is posted in a hidden input named after UniqueID and given to the multi-page.
    ''' </summary>
    Public Class RadTabStrip
        Inherits WebControl
        Implements IPostBackDataHandler

        Private Const Script As String = "function radTabSelect(s,i,v){document.getElementById(s+'_index').value=i;" &
            "for(var j=0;j<v.length;j++){var p=document.getElementById(v[j]);if(p)p.style.display=j==i?'':'none';" &
            "var t=document.getElementById(s+'_tab'+j);if(t)t.style.fontWeight=j==i?'bold':'normal';}return false;}"

        Public ReadOnly Property Tabs As New RadTabCollection
        Public Property SelectedIndex As Integer
        Public Property MultiPageID As String
        ' These only style the vendor's tabs; kept, not used.
        Public Property Skin As String
        Public Property Orientation As TabStripOrientation
        Public Property CausesValidation As Boolean = True

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Private ReadOnly Property MultiPage As RadMultiPage
            Get
                Return If(String.IsNullOrEmpty(MultiPageID), Nothing, TryCast(NamingContainer.FindControl(MultiPageID), RadMultiPage))
            End Get
        End Property

        Public Function LoadPostData(key As String, post As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim index As Integer
            If Integer.TryParse(post(key), index) Then
                SelectedIndex = index
                If MultiPage IsNot Nothing Then MultiPage.SelectedIndex = index
            End If
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterClientScriptBlock(GetType(RadTabStrip), "select", Script, True)
        End Sub

        Protected Overrides Sub RenderContents(w As HtmlTextWriter)
            Dim views = If(MultiPage?.Controls.OfType(Of RadPageView)(), Enumerable.Empty(Of RadPageView)())
            Dim viewIds = String.Join(",", views.Select(Function(v) HttpUtility.JavaScriptStringEncode(v.ClientID, True)))
            w.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
            w.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "_index")
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            w.AddAttribute(HtmlTextWriterAttribute.Value, SelectedIndex.ToString())
            w.RenderBeginTag(HtmlTextWriterTag.Input)
            w.RenderEndTag()
            For i = 0 To Tabs.Count - 1
                w.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "_tab" & i)
                w.AddAttribute(HtmlTextWriterAttribute.Href, "#")
                w.AddAttribute(HtmlTextWriterAttribute.Onclick, String.Format("return radTabSelect('{0}',{1},[{2}]);", ClientID, i, viewIds))
                w.AddAttribute(HtmlTextWriterAttribute.Style, "display:inline-block;padding:4px 12px;border:1px solid #C1C1C1;" &
                    "text-decoration:none;font-weight:" & If(i = SelectedIndex, "bold", "normal"))
                w.RenderBeginTag(HtmlTextWriterTag.A)
                w.WriteEncodedText(Tabs(i).Text)
                w.RenderEndTag()
            Next
        End Sub
    End Class

    ''' <summary>Renders all its page views, the one at SelectedIndex shown and the others hidden.</summary>
    Public Class RadMultiPage
        Inherits Panel

        ''' <summary>
        ''' This stub keeps SelectedIndex only as a plain property, so after a postback it holds the
        ''' posted index only when RadTabStrip.LoadPostData copies it in. Otherwise it is back at
        ''' zero. Telerik's RadMultiPage instead persists SelectedIndex between requests itself.
        ''' </summary>
        Public Property SelectedIndex As Integer

        Protected Overrides Sub Render(w As HtmlTextWriter)
            Dim index = 0
            For Each view In Controls.OfType(Of RadPageView)()
                If index = SelectedIndex Then view.Style.Remove("display") Else view.Style("display") = "none"
                index += 1
            Next
            MyBase.Render(w)
        End Sub
    End Class

    Public Class RadPageView
        Inherits Panel
    End Class
End Namespace
