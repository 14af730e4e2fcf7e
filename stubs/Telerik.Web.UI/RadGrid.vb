' Stand-in for the Telerik RadGrid and the classes its builder sets, written from the page's calls;
' not the vendor's control. It binds a data source through its template columns and renders a table.
Namespace Telerik.Web.UI

    Public Enum GridPagerMode
        Advanced
    End Enum

    Public Enum AnimationType
        OutQuint
    End Enum

    Public Class RadDataBoundControl
        Inherits WebControl

        Public Property Skin As String
    End Class

    Public Class RadCompositeDataBoundControl
        Inherits RadDataBoundControl
    End Class

    Public Class AnimationSettings
        Public Property Type As AnimationType
        Public Property Duration As Integer
    End Class

    Public Class RadMenu
        Inherits RadDataBoundControl

        Public ReadOnly Property CollapseAnimation As New AnimationSettings
    End Class

    Public Class GridFilterMenu
        Inherits RadMenu
    End Class

    Public Class GridColumn
        Public Property UniqueName As String
        Public Property SortExpression As String
        Public Property HeaderText As String
        Public Property DataType As Type
        Public Property Visible As Boolean = True
        Public ReadOnly Property ItemStyle As New TableItemStyle
        Public ReadOnly Property HeaderStyle As New TableItemStyle
    End Class

    Public Class GridTemplateColumn
        Inherits GridColumn

        Public Property DataField As String
        Public Property ItemTemplate As ITemplate
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)
    End Class

    Public Class GridPagerStyle
        Public Property Mode As GridPagerMode
    End Class

    Public Class GridTableView
        Public Property DataKeyNames As String()
        Public Property ClientDataKeyNames As String()
        Public Property AllowFilteringByColumn As Boolean
        Public ReadOnly Property PagerStyle As New GridPagerStyle
        Public ReadOnly Property Columns As New GridColumnCollection
    End Class

    Public Class GridGroupingSettings
        Public Property CaseSensitive As Boolean
    End Class

    Public Class GridScrolling
        Public Property AllowScroll As Boolean
    End Class

    Public Class GridClientSettings
        Public Property EnableRowHoverStyle As Boolean
        Public Property AllowRowsDragDrop As Boolean
        Public ReadOnly Property Scrolling As New GridScrolling
    End Class

    ''' <summary>One row of the grid: the naming, binding and data item container of its cells' templates.</summary>
    Public Class GridItem
        Inherits TableRow
        Implements INamingContainer, IDataItemContainer

        Public Sub New(dataItem As Object, index As Integer)
            Me.DataItem = dataItem
            DataItemIndex = index
        End Sub

        Public ReadOnly Property DataItem As Object Implements IDataItemContainer.DataItem
        Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex

        Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
            Get
                Return DataItemIndex
            End Get
        End Property
    End Class

    Public Class RadGrid
        Inherits RadCompositeDataBoundControl

        ' The bound records, one column per template column's DataField; kept in view state.
        Private _records As DataTable

        Public Property DataSource As Object
        Public Property AllowPaging As Boolean
        Public Property AllowSorting As Boolean
        Public Property AutoGenerateColumns As Boolean
        Public Property ShowStatusBar As Boolean
        Public Property EnableLinqExpressions As Boolean
        Public ReadOnly Property MasterTableView As New GridTableView
        Public ReadOnly Property GroupingSettings As New GridGroupingSettings
        Public ReadOnly Property ClientSettings As New GridClientSettings
        Public ReadOnly Property FilterMenu As New GridFilterMenu

        ''' <summary>
        ''' Unlike Telerik's RadGrid, this stub raises no NeedDataSource event on rebind and reads
        ''' DataSource directly. It handles only template columns, so any other column type fails
        ''' the cast, and it ignores the paging, sorting and filtering settings.
        ''' </summary>
        Public Sub Rebind()
            Dim records As New DataTable("Records")
            Dim fields = MasterTableView.Columns.Cast(Of GridTemplateColumn).Select(Function(c) c.DataField).ToArray()
            For Each field In fields
                records.Columns.Add(field)
            Next
            Dim source = DataSource
            If TypeOf source Is ComponentModel.IListSource Then source = CType(source, ComponentModel.IListSource).GetList()
            If source IsNot Nothing Then
                For Each record In CType(source, IEnumerable)
                    records.Rows.Add(fields.Select(Function(f) DataBinder.Eval(record, f)).ToArray())
                Next
            End If
            CreateItems(records)
        End Sub

        Private Sub CreateItems(records As DataTable)
            _records = records
            Controls.Clear()
            For index = 0 To records.Rows.Count - 1
                Dim item As New GridItem(records.DefaultView(index), index)
                For Each column As GridTemplateColumn In MasterTableView.Columns
                    Dim cell As New TableCell With {.Visible = column.Visible}
                    column.ItemTemplate.InstantiateIn(cell)
                    item.Cells.Add(cell)
                Next
                Controls.Add(item)
                item.DataBind()
            Next
        End Sub

        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), _records)
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim state = CType(savedState, Pair)
            MyBase.LoadViewState(state.First)
            If state.Second IsNot Nothing Then CreateItems(state.Second)
        End Sub

        ''' <summary>
        ''' The grid renders as a bare table carrying the grid's id, whereas Telerik's RadGrid wraps
        ''' its table in an outer div.
        ''' </summary>
        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Table
            End Get
        End Property

        ''' <summary>
        ''' Only a header row and the item rows are written: there is no pager or status bar,
        ''' whatever AllowPaging or ShowStatusBar say.
        ''' </summary>
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.RenderBeginTag(HtmlTextWriterTag.Tr)
            For Each column In MasterTableView.Columns.Where(Function(c) c.Visible)
                writer.RenderBeginTag(HtmlTextWriterTag.Th)
                writer.WriteEncodedText(column.HeaderText)
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
            RenderChildren(writer)
        End Sub
    End Class

End Namespace
