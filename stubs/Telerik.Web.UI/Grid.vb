' Stand-in for Telerik.Web.UI: the grid, written for this project from the page's calls; not the vendor's code.
' Renders a table of template columns. Rows are naming containers with the IDs r0, r1, ...; their count and data
' keys are kept in view state, so on a postback the same rows are built again before the page's events run.

Namespace Telerik.Web.UI
    Public Delegate Sub GridNeedDataSourceEventHandler(sender As Object, e As GridNeedDataSourceEventArgs)
    Public Delegate Sub GridItemEventHandler(sender As Object, e As GridItemEventArgs)

    Public Class GridNeedDataSourceEventArgs
        Inherits EventArgs
    End Class

    Public Class GridItemEventArgs
        Inherits EventArgs

        Public ReadOnly Property Item As GridItem

        Public Sub New(item As GridItem)
            Me.Item = item
        End Sub
    End Class

    Public Class GridItem
        Inherits TableRow
        Implements INamingContainer, IDataItemContainer

        Public ReadOnly Property OwnerTableView As GridTableView
        Public ReadOnly Property ItemIndex As Integer Implements IDataItemContainer.DataItemIndex, IDataItemContainer.DisplayIndex
        Public Property DataItem As Object Implements IDataItemContainer.DataItem

        Friend Sub New(owner As GridTableView, index As Integer)
            OwnerTableView = owner
            ItemIndex = index
            ID = "r" & index
        End Sub
    End Class

    Public Class GridDataItem
        Inherits GridItem

        Friend Sub New(owner As GridTableView, index As Integer)
            MyBase.New(owner, index)
        End Sub

        Public Function GetDataKeyValue(keyName As String) As Object
            Return OwnerTableView.DataKeyValues(ItemIndex)(keyName)
        End Function
    End Class

    Public Class GridTemplateColumn
        Public Property ItemTemplate As ITemplate
        Public Property DataField As String
        Public Property UniqueName As String
        Public Property SortExpression As String
        Public Property HeaderText As String = ""
        Public Property DataType As Type
        Public Property Visible As Boolean = True
        Public Property AllowFiltering As Boolean = True
        Public ReadOnly Property ItemStyle As New TableItemStyle
        Public ReadOnly Property HeaderStyle As New TableItemStyle
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridTemplateColumn)
    End Class

    Public Class GridPagerStyle
        Public Property Mode As GridPagerMode
    End Class

    ''' <summary>The grid's columns, data keys and rows.</summary>
    Public Class GridTableView
        Public ReadOnly Property Columns As New GridColumnCollection
        Public Property DataKeyNames As String() = {}
        ''' <summary>
        ''' Never sent to the browser in this stub; Telerik's grid exposes these key values to
        ''' client script.
        ''' </summary>
        Public Property ClientDataKeyNames As String() = {}
        ''' <summary>
        ''' Stored but unused here, so no filter row is rendered. Telerik's grid adds a filter row
        ''' under the headers when this is set.
        ''' </summary>
        Public Property AllowFilteringByColumn As Boolean
        Public ReadOnly Property PagerStyle As New GridPagerStyle
        Public ReadOnly Property Items As New List(Of GridDataItem)
        ''' <summary>Per row, the values of DataKeyNames by name.</summary>
        Public ReadOnly Property DataKeyValues As New List(Of Hashtable)
    End Class

    Public Class GridGroupingSettings
        ''' <summary>
        ''' Never read in this stub; Telerik uses this setting to decide whether filtering compares
        ''' text case-sensitively.
        ''' </summary>
        Public Property CaseSensitive As Boolean = True
    End Class

    Public Class GridScrolling
        Public Property AllowScroll As Boolean
    End Class

    Public Class GridClientSettings
        ''' <summary>
        ''' Neither setting has any effect in this stub; in Telerik's grid they highlight hovered
        ''' rows and let rows be dragged.
        ''' </summary>
        Public Property EnableRowHoverStyle As Boolean
        Public Property AllowRowsDragDrop As Boolean
        Public ReadOnly Property Scrolling As New GridScrolling
    End Class

    Public Class GridFilterMenu
        Public Property Skin As String
        Public Property EnableTheming As Boolean
        Public ReadOnly Property CollapseAnimation As New AnimationSettings
    End Class

    Public Class RadGrid
        Inherits WebControl
        Implements INamingContainer

        Public Event NeedDataSource As GridNeedDataSourceEventHandler
        Public Event ItemDataBound As GridItemEventHandler

        Public Property DataSource As Object
        Public ReadOnly Property MasterTableView As New GridTableView
        Public ReadOnly Property GroupingSettings As New GridGroupingSettings
        Public ReadOnly Property ClientSettings As New GridClientSettings
        Public ReadOnly Property FilterMenu As New GridFilterMenu
        ' These only style or page the vendor's grid; kept, not used.
        Public Property Skin As String
        Public Property AllowPaging As Boolean
        Public Property AllowSorting As Boolean
        Public Property AutoGenerateColumns As Boolean = True
        Public Property ShowStatusBar As Boolean
        Public Property EnableLinqExpressions As Boolean = True

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        ''' <summary>Asks for the data again (NeedDataSource) and builds the rows from it.</summary>
        Public Sub Rebind()
            RaiseEvent NeedDataSource(Me, New GridNeedDataSourceEventArgs())
            Controls.Clear()
            MasterTableView.Items.Clear()
            MasterTableView.DataKeyValues.Clear()
            ChildControlsCreated = True
            Dim source = If(TypeOf DataSource Is ComponentModel.IListSource, CType(DataSource, ComponentModel.IListSource).GetList(), DataSource)
            Dim keys As New List(Of Object)
            For Each dataItem In If(CType(source, IEnumerable), New Object() {})
                Dim values = MasterTableView.DataKeyNames.Select(Function(n) DataBinder.Eval(dataItem, n)).
                    Select(Function(v) If(TypeOf v Is DBNull, Nothing, v)).ToArray()
                Dim row = AddRow(keys.Count, values)
                row.DataItem = dataItem
                row.DataBind()
                ' Raised here only for data rows. Telerik also raises ItemDataBound for header,
                ' footer and other items, so handlers written for it check the item type.
                RaiseEvent ItemDataBound(Me, New GridItemEventArgs(row))
                keys.Add(values)
            Next
            ViewState("Keys") = keys.ToArray()
        End Sub

        Private Function AddRow(index As Integer, keyValues As Object()) As GridDataItem
            Dim row As New GridDataItem(MasterTableView, index)
            For Each column In MasterTableView.Columns.Where(Function(c) c.Visible)
                Dim cell As New TableCell
                cell.ApplyStyle(column.ItemStyle)
                column.ItemTemplate?.InstantiateIn(cell)
                row.Cells.Add(cell)
            Next
            Dim keys As New Hashtable
            For i = 0 To MasterTableView.DataKeyNames.Length - 1
                keys(MasterTableView.DataKeyNames(i)) = keyValues(i)
            Next
            MasterTableView.DataKeyValues.Add(keys)
            MasterTableView.Items.Add(row)
            Controls.Add(row)
            Return row
        End Function

        Protected Overrides Sub CreateChildControls()
            Dim keys = CType(ViewState("Keys"), Object())
            If keys Is Nothing Then Return
            For i = 0 To keys.Length - 1
                AddRow(i, CType(keys(i), Object()))
            Next
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Page.IsPostBack Then EnsureChildControls() Else Rebind()
        End Sub

        Protected Overrides Sub AddAttributesToRender(w As HtmlTextWriter)
            MyBase.AddAttributesToRender(w)
            If ClientSettings.Scrolling.AllowScroll Then w.AddStyleAttribute(HtmlTextWriterStyle.Overflow, "auto")
        End Sub

        Protected Overrides Sub RenderContents(w As HtmlTextWriter)
            w.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%")
            w.RenderBeginTag(HtmlTextWriterTag.Table)
            w.RenderBeginTag(HtmlTextWriterTag.Tr)
            For Each column In MasterTableView.Columns.Where(Function(c) c.Visible)
                column.HeaderStyle.AddAttributesToRender(w)
                w.RenderBeginTag(HtmlTextWriterTag.Th)
                w.WriteEncodedText(column.HeaderText)
                w.RenderEndTag()
            Next
            w.RenderEndTag()
            RenderChildren(w)
            w.RenderEndTag()
        End Sub
    End Class
End Namespace
