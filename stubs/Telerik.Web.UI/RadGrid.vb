' Stands in for Telerik's Telerik.Web.UI library: a small working replacement written from the
' page's calls. This file holds the grid: its settings, columns, rows and cells.
Imports System.Collections
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Data
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    Public Enum GridKnownFunction
        NoFilter
        Contains
    End Enum

    Public Enum GridPagerMode
        NextPrev
        NextPrevAndNumeric
    End Enum

    ' Settings below are accepted and ignored: the grid shows every row, unsorted and unfiltered,
    ' with no client-side behaviour.
    Public Class GridPagerStyle
        Public Property Mode As GridPagerMode = GridPagerMode.NextPrevAndNumeric
    End Class

    Public Class GridGroupingSettings
        Public Property CaseSensitive As Boolean = True
    End Class

    Public Class GridSelecting
        Public Property AllowRowSelect As Boolean
        Public Property UseClientSelectColumnOnly As Boolean
    End Class

    Public Class GridResizing
        Public Property AllowColumnResize As Boolean
        Public Property AllowRowResize As Boolean
        Public Property AllowResizeToFit As Boolean
        Public Property ClipCellContentOnResize As Boolean = True
        Public Property EnableRealTimeResize As Boolean
        Public Property ResizeGridOnColumnResize As Boolean
    End Class

    Public Class GridClientSettings
        Public Enum GridColumnsReorderMethod
            Swap
            Reorder
        End Enum

        Public Property AllowColumnsReorder As Boolean
        Public Property ReorderColumnsOnClient As Boolean
        Public Property EnableRowHoverStyle As Boolean
        Public Property ColumnsReorderMethod As GridColumnsReorderMethod = GridColumnsReorderMethod.Swap
        Public ReadOnly Property Selecting As New GridSelecting()
        Public ReadOnly Property Resizing As New GridResizing()
    End Class

    Public Class GridFilterMenu
        Public Property Skin As String = ""
        Public Property EnableTheming As Boolean = True
        Public ReadOnly Property CollapseAnimation As New AnimationSettings()
    End Class

    ''' <summary>A column. Visible False leaves the column out; Display False renders its cells
    ''' hidden (display:none).</summary>
    Public MustInherit Class GridColumn
        Public Property UniqueName As String = ""
        Public Property HeaderText As String = ""
        Public Property SortExpression As String = ""
        Public Property DataType As Type = GetType(String)
        Public Property Visible As Boolean = True
        Public Property Display As Boolean = True
        Public Property Reorderable As Boolean = True
        Public Property AutoPostBackOnFilter As Boolean
        Public Property CurrentFilterFunction As GridKnownFunction = GridKnownFunction.NoFilter
        Public Property FilterControlWidth As Unit = Unit.Empty
        Public ReadOnly Property HeaderStyle As New TableItemStyle()
        Public ReadOnly Property ItemStyle As New TableItemStyle()

        ''' <summary>Fills a new cell (already in the row) with the column's controls; runs when the
        ''' row is built from data and when it is re-created on a postback.</summary>
        Friend Overridable Sub InitializeCell(ByVal cell As GridTableCell, ByVal item As GridItem)
        End Sub

        ''' <summary>Writes the row's data into the cell; runs only when the row is built from data.</summary>
        Friend Overridable Sub BindCell(ByVal cell As GridTableCell, ByVal item As GridItem)
        End Sub
    End Class

    Public MustInherit Class GridEditableColumn
        Inherits GridColumn

        Public Property DataField As String = ""
        Public Property AllowFiltering As Boolean = True
    End Class

    ''' <summary>A column whose cells hold an instance of its ItemTemplate.</summary>
    Public Class GridTemplateColumn
        Inherits GridEditableColumn

        Public Property ItemTemplate As ITemplate

        Friend Overrides Sub InitializeCell(ByVal cell As GridTableCell, ByVal item As GridItem)
            If ItemTemplate IsNot Nothing Then ItemTemplate.InstantiateIn(cell)
        End Sub
    End Class

    ''' <summary>A column that shows its DataField as a short date (current culture); an empty or
    ''' null value shows nothing, text that is not a date shows as it is.</summary>
    Public Class GridDateTimeColumn
        Inherits GridEditableColumn

        Public Sub New()
            DataType = GetType(DateTime)
        End Sub

        Public Property ConvertEmptyStringToNull As Boolean = True

        Friend Overrides Sub BindCell(ByVal cell As GridTableCell, ByVal item As GridItem)
            Dim value As Object = If(item.DataItem Is Nothing OrElse DataField = "", Nothing, DataBinder.Eval(item.DataItem, DataField))
            cell.Text = FormatDate(value)
        End Sub

        Private Shared Function FormatDate(ByVal value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If TypeOf value Is DateTime Then Return DirectCast(value, DateTime).ToShortDateString()
            If TypeOf value Is DateTimeOffset Then Return DirectCast(value, DateTimeOffset).DateTime.ToShortDateString()
            Dim text As String = Convert.ToString(value, CultureInfo.CurrentCulture)
            Dim parsed As DateTime
            If DateTime.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, parsed) Then Return parsed.ToShortDateString()
            Return HttpUtility.HtmlEncode(text)
        End Function
    End Class

    ''' <summary>A column of row check boxes.</summary>
    Public Class GridClientSelectColumn
        Inherits GridColumn

        Friend Overrides Sub InitializeCell(ByVal cell As GridTableCell, ByVal item As GridItem)
            cell.Controls.Add(New CheckBox() With {.ID = "SelectCheckBox"})
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)

        ''' <summary>The column with this UniqueName (case-insensitive), or Nothing.</summary>
        Public Function FindByUniqueName(ByVal uniqueName As String) As GridColumn
            For Each column As GridColumn In Me
                If String.Equals(column.UniqueName, uniqueName, StringComparison.OrdinalIgnoreCase) Then Return column
            Next
            Return Nothing
        End Function
    End Class

    Public Class GridTableView
        Public Property DataKeyNames As String() = New String() {}
        Public Property ClientDataKeyNames As String() = New String() {}
        Public Property AllowFilteringByColumn As Boolean
        Public ReadOnly Property Columns As New GridColumnCollection()
        Public ReadOnly Property PagerStyle As New GridPagerStyle()
    End Class

    ''' <summary>A cell of a row: a td holding its column's controls, or its Text.</summary>
    Public Class GridTableCell
        Inherits TableCell

        Friend Sub New(ByVal column As GridColumn)
            Me.Column = column
        End Sub

        Public ReadOnly Property Column As GridColumn

        ' Template content is added as child controls as it comes (no folding of literal text into
        ' Text), so the child list is the same each time the row is built.
        Protected Overrides Sub AddParsedSubObject(ByVal obj As Object)
            Dim child As Control = TryCast(obj, Control)
            If child IsNot Nothing Then Controls.Add(child)
        End Sub
    End Class

    ''' <summary>A data row: a naming container holding a cell per column, rendered as a tr.</summary>
    Public Class GridItem
        Inherits Control
        Implements INamingContainer, IDataItemContainer

        Friend ReadOnly CellList As New List(Of GridTableCell)()
        Private _dataItem As Object

        Friend Sub New(ByVal index As Integer, ByVal dataItem As Object)
            ItemIndex = index
            _dataItem = dataItem
        End Sub

        Public ReadOnly Property ItemIndex As Integer

        ''' <summary>The row's data: set only in the request that bound the grid.</summary>
        Public ReadOnly Property DataItem As Object Implements IDataItemContainer.DataItem
            Get
                Return _dataItem
            End Get
        End Property

        Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex
            Get
                Return ItemIndex
            End Get
        End Property

        Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
            Get
                Return ItemIndex
            End Get
        End Property

        Friend Sub AddCell(ByVal cell As GridTableCell)
            CellList.Add(cell)
            Controls.Add(cell)
        End Sub

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, If(ItemIndex Mod 2 = 0, "rgRow", "rgAltRow"))
            writer.RenderBeginTag(HtmlTextWriterTag.Tr)
            For Each cell As GridTableCell In CellList
                If Not cell.Column.Visible Then Continue For
                ' Styles are applied at render time only, after view state is saved.
                cell.MergeStyle(cell.Column.ItemStyle)
                If Not cell.Column.Display Then cell.Style(HtmlTextWriterStyle.Display) = "none"
                cell.RenderControl(writer)
            Next
            writer.RenderEndTag()
        End Sub
    End Class

    ''' <summary>A grid: a table with a header row of the visible columns and a row (GridItem) per
    ''' data item of DataSource, in the order given. DataBind rebuilds the rows; on a postback the
    ''' rows are re-created from view state (with the same IDs, without data) so that the controls
    ''' in them exist and receive their postback data and events.</summary>
    Public Class RadGrid
        Inherits RadWebControl
        Implements INamingContainer

        Private ReadOnly _items As New List(Of GridItem)()
        Private _rowsBuilt As Boolean

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Table)
            MasterTableView = New GridTableView()
        End Sub

        Public ReadOnly Property MasterTableView As GridTableView
        Public ReadOnly Property GroupingSettings As New GridGroupingSettings()
        Public ReadOnly Property ClientSettings As New GridClientSettings()
        Public ReadOnly Property FilterMenu As New GridFilterMenu()
        Public Property AllowPaging As Boolean
        Public Property AllowSorting As Boolean
        Public Property AutoGenerateColumns As Boolean = True
        Public Property ShowStatusBar As Boolean
        Public Property EnableLinqExpressions As Boolean = True
        Public Property AllowMultiRowSelection As Boolean
        Public Property PageSize As Integer = 10

        ''' <summary>A DataTable, DataView, DataSet (its first table), IListSource or IEnumerable.</summary>
        Public Property DataSource As Object

        Public ReadOnly Property Items As IList(Of GridItem)
            Get
                Return _items.AsReadOnly()
            End Get
        End Property

        Public Overrides Sub DataBind()
            OnDataBinding(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnDataBinding(ByVal e As EventArgs)
            MyBase.OnDataBinding(e)
            Controls.Clear()
            ClearChildViewState()
            _items.Clear()
            Dim count As Integer = 0
            Dim data As IEnumerable = ResolveDataSource()
            If data IsNot Nothing Then
                For Each dataItem As Object In data
                    AddRow(count, dataItem)
                    count += 1
                Next
            End If
            ViewState("ItemCount") = count
            _rowsBuilt = True
            ChildControlsCreated = True
        End Sub

        Protected Overrides Sub LoadViewState(ByVal savedState As Object)
            MyBase.LoadViewState(savedState)
            RecreateRows()
        End Sub

        Protected Overrides Sub CreateChildControls()
            RecreateRows()
        End Sub

        Private Sub RecreateRows()
            Dim count As Object = ViewState("ItemCount")
            If _rowsBuilt OrElse count Is Nothing Then Return
            _rowsBuilt = True
            For index As Integer = 0 To CInt(count) - 1
                AddRow(index, Nothing)
            Next
        End Sub

        ' The row goes into the tree before its cells are filled and bound: Control.DataBind pushes
        ' the row's data item (for Page.Eval) only for a naming container that is in the page.
        Private Sub AddRow(ByVal index As Integer, ByVal dataItem As Object)
            Dim item As New GridItem(index, dataItem)
            item.ID = "i" & index.ToString(CultureInfo.InvariantCulture)
            Controls.Add(item)
            _items.Add(item)
            For Each column As GridColumn In MasterTableView.Columns
                Dim cell As New GridTableCell(column)
                item.AddCell(cell)
                column.InitializeCell(cell, item)
            Next
            If dataItem Is Nothing Then Return
            item.DataBind()
            For Each cell As GridTableCell In item.CellList
                cell.Column.BindCell(cell, item)
            Next
        End Sub

        Private Function ResolveDataSource() As IEnumerable
            Dim source As Object = DataSource
            If TypeOf source Is DataSet Then
                Dim tables As DataTableCollection = DirectCast(source, DataSet).Tables
                source = If(tables.Count > 0, tables(0).DefaultView, Nothing)
            ElseIf TypeOf source Is IListSource Then
                source = DirectCast(source, IListSource).GetList()
            End If
            If TypeOf source Is String Then Return Nothing
            Return TryCast(source, IEnumerable)
        End Function

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            Dim visibleCount As Integer = 0
            writer.RenderBeginTag(HtmlTextWriterTag.Thead)
            writer.RenderBeginTag(HtmlTextWriterTag.Tr)
            For Each column As GridColumn In MasterTableView.Columns
                If Not column.Visible Then Continue For
                visibleCount += 1
                column.HeaderStyle.AddAttributesToRender(writer)
                If Not column.Display Then writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
                writer.AddAttribute(HtmlTextWriterAttribute.Scope, "col")
                If column.HeaderStyle.CssClass = "" Then writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgHeader")
                writer.RenderBeginTag(HtmlTextWriterTag.Th)
                writer.WriteEncodedText(column.HeaderText)
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
            writer.RenderEndTag()
            writer.RenderBeginTag(HtmlTextWriterTag.Tbody)
            If _items.Count = 0 Then
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgNoRecords")
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                writer.AddAttribute(HtmlTextWriterAttribute.Colspan, Math.Max(visibleCount, 1).ToString(CultureInfo.InvariantCulture))
                writer.RenderBeginTag(HtmlTextWriterTag.Td)
                writer.Write("No records to display.")
                writer.RenderEndTag()
                writer.RenderEndTag()
            Else
                For Each item As GridItem In _items
                    item.RenderControl(writer)
                Next
            End If
            writer.RenderEndTag()
        End Sub
    End Class
End Namespace
