' Stands in for DevExpress WinForms controls: DevExpress.XtraGrid (+ .Views.Base, .Views.Grid, .Columns),
' written from what the BusinessLog Viewer calls, on top of System.Windows.Forms: the grid is a read-only
' DataGridView in virtual mode showing a DataView (filter and sort) of the DataTable given as DataSource.
' Value and expression format rules are drawn on the cells; icon-set rules are kept, not drawn.
Option Strict Off
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms
Imports System.Xml
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' A GridControl hosts a DataGridView and shows its MainView, a GridView that reads the source
    ''' table's rows through a DataView. That DataView is sorted by the grouping columns, then the
    ''' sorting columns, and filtered through the criteria translation. Setters on columns, sort
    ''' info, options and the data source call back into the view. The view rebuilds the DataView in
    ''' RefreshData and then the grid's columns and row count in RefreshColumns. RefreshData waits
    ''' while BeginInit is open, and RefreshColumns also waits while the view is not its grid's
    ''' MainView. The DataGridView then pulls each cell through CellValueNeeded and CellFormatting,
    ''' and header clicks, width changes and order changes are written back to the columns.
    ''' </summary>
    Public Enum ColumnGroupInterval
        [Default]
        Value
        [Date]
        DateMonth
        DateYear
        DateRange
        Alphabetical
        DisplayText
    End Enum

    Public MustInherit Class GridSummaryItem
        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        Public Sub New(summaryType As SummaryItemType)
            Me.SummaryType = summaryType
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = If(fieldName, "")
            Me.DisplayFormat = If(displayFormat, "")
        End Sub
    End Class

    ''' <summary>Conditional formatting of a view, drawn by GridView when its rule is a value or an expression rule.</summary>
    Public Class GridFormatRule
        Public Property Name As String = ""
        Public Property Description As String
        Public Property ApplyToRow As Boolean
        Public Property Column As GridColumn
        Public Property ColumnApplyTo As GridColumn
        Public Property Rule As FormatConditionRuleBase
    End Class

    Public Class EmbeddedNavigatorSettings
        Public Property Anchor As AnchorStyles
        Public Property BackgroundImageLayout As ImageLayout
        Public Property ImeMode As ImeMode
    End Class

    Public Class ViewCollection
        Inherits Collection(Of BaseView)

        Public Sub AddRange(views As BaseView())
            For Each v As BaseView In views
                Add(v)
            Next
        End Sub
    End Class

    ''' <summary>The control that shows its MainView: a DataGridView filling it.</summary>
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Friend ReadOnly Grid As New DataGridView()
        Private m_mainView As BaseView
        Private m_dataSource As Object

        Public Sub New()
            With Grid
                .Dock = DockStyle.Fill
                .VirtualMode = True
                ' No cell is ever edited here, whatever OptionsBehavior.Editable,
                ' OptionsColumn.AllowEdit or a column's editor say. In DevExpress a view is
                ' editable by default, and its cells open their repository editors.
                .ReadOnly = True
                .AutoGenerateColumns = False
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToResizeRows = False
                .AllowUserToOrderColumns = True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .MultiSelect = False
                .RowHeadersVisible = False
                .ShowCellToolTips = True
                .BorderStyle = BorderStyle.None
                .BackgroundColor = SystemColors.Window
            End With
            Controls.Add(Grid)
            AddHandler Grid.Click, Sub(s, e) OnClick(e)
            AddHandler Grid.DoubleClick, Sub(s, e)
                                             OnDoubleClick(e)
                                             TryCast(m_mainView, GridView)?.RaiseDoubleClick(e)
                                         End Sub
        End Sub

        Public ReadOnly Property ViewCollection As New ViewCollection()
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection()
        Public ReadOnly Property EmbeddedNavigator As New EmbeddedNavigatorSettings()

        Public Property MainView As BaseView
            Get
                Return m_mainView
            End Get
            Set(value As BaseView)
                If m_mainView Is value Then Return
                Dim old As GridView = TryCast(m_mainView, GridView)
                m_mainView = value
                old?.Detach()
                If value IsNot Nothing Then value.Attach(Me)
            End Set
        End Property

        ''' <summary>A DataTable (or DataView, or DataSet: its first table).</summary>
        Public Property DataSource As Object
            Get
                Return m_dataSource
            End Get
            Set(value As Object)
                m_dataSource = value
                TryCast(m_mainView, GridView)?.RefreshData()
            End Set
        End Property

        Friend ReadOnly Property SourceTable As DataTable
            Get
                If TypeOf m_dataSource Is DataTable Then Return DirectCast(m_dataSource, DataTable)
                ' Only the DataView's Table is used, so that DataView's own RowFilter and Sort are
                ' dropped. DevExpress binds to the DataView itself and shows just the rows it
                ' exposes.
                If TypeOf m_dataSource Is DataView Then Return DirectCast(m_dataSource, DataView).Table
                Dim ds As DataSet = TryCast(m_dataSource, DataSet)
                If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then Return ds.Tables(0)
                ' Any other source, such as a List or a BindingSource, gives no table here and so
                ' no rows, whereas DevExpress binds to any IList or IListSource.
                Return Nothing
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private m_grid As GridControl
        Protected m_init As Integer

        Public Property Name As String = ""

        Public Property GridControl As GridControl
            Get
                Return m_grid
            End Get
            Set(value As GridControl)
                If m_grid Is value Then Return
                m_grid = value
                If value Is Nothing Then Return
                ' A grid shows its MainView only; a view joins one with none as its MainView.
                If value.MainView Is Nothing Then
                    value.MainView = Me
                ElseIf value.MainView Is Me Then
                    OnAttached()
                End If
            End Set
        End Property

        Friend Sub Attach(grid As GridControl)
            m_grid = grid
            OnAttached()
        End Sub

        Protected Overridable Sub OnAttached()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_init += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            m_init = Math.Max(0, m_init - 1)
            If m_init = 0 Then OnEndInit()
        End Sub

        Protected Overridable Sub OnEndInit()
        End Sub
    End Class

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs

        Private ReadOnly m_row As DataRow

        Friend Sub New(column As GridColumn, value As Object, displayText As String, row As DataRow)
            Me.Column = column
            Me.Value = value
            Me.DisplayText = displayText
            m_row = row
        End Sub

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String

        ''' <summary>The row's index in the DataTable.</summary>
        Public ReadOnly Property ListSourceRowIndex As Integer
            Get
                If m_row Is Nothing OrElse m_row.Table Is Nothing Then Return -1
                Return m_row.Table.Rows.IndexOf(m_row)
            End Get
        End Property
    End Class

    Public Delegate Sub CustomColumnDisplayTextEventHandler(sender As Object, e As CustomColumnDisplayTextEventArgs)

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        None
        CellFocus
        RowFocus
        RowFullFocus
    End Enum

    Public Class CalcPreviewTextEventArgs
        Inherits EventArgs

        Friend Sub New(rowHandle As Integer, previewText As String)
            Me.RowHandle = rowHandle
            Me.PreviewText = previewText
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public Property PreviewText As String
    End Class

    Public Delegate Sub CalcPreviewTextEventHandler(sender As Object, e As CalcPreviewTextEventArgs)

    ''' <summary>
    ''' These appearances are only stored and are never applied to the DataGridView, whereas
    ''' DevExpress paints its rows, headers and panels with them.
    ''' </summary>
    Public Class GridViewAppearances
        Public ReadOnly Property ColumnFilterButton As New AppearanceObject()
        Public ReadOnly Property ColumnFilterButtonActive As New AppearanceObject()
        Public ReadOnly Property CustomizationFormHint As New AppearanceObject()
        Public ReadOnly Property DetailTip As New AppearanceObject()
        Public ReadOnly Property Empty As New AppearanceObject()
        Public ReadOnly Property EvenRow As New AppearanceObject()
        Public ReadOnly Property FilterCloseButton As New AppearanceObject()
        Public ReadOnly Property FilterPanel As New AppearanceObject()
        Public ReadOnly Property FixedLine As New AppearanceObject()
        Public ReadOnly Property FocusedCell As New AppearanceObject()
        Public ReadOnly Property FocusedRow As New AppearanceObject()
        Public ReadOnly Property FooterPanel As New AppearanceObject()
        Public ReadOnly Property GroupButton As New AppearanceObject()
        Public ReadOnly Property GroupFooter As New AppearanceObject()
        Public ReadOnly Property GroupPanel As New AppearanceObject()
        Public ReadOnly Property GroupRow As New AppearanceObject()
        Public ReadOnly Property HeaderPanel As New AppearanceObject()
        Public ReadOnly Property HideSelectionRow As New AppearanceObject()
        Public ReadOnly Property HorzLine As New AppearanceObject()
        Public ReadOnly Property HotTrackedRow As New AppearanceObject()
        Public ReadOnly Property NoSearchResults As New AppearanceObject()
        Public ReadOnly Property OddRow As New AppearanceObject()
        Public ReadOnly Property Preview As New AppearanceObject()
        Public ReadOnly Property Row As New AppearanceObject()
        Public ReadOnly Property RowSeparator As New AppearanceObject()
        Public ReadOnly Property SelectedRow As New AppearanceObject()
        Public ReadOnly Property TopNewRow As New AppearanceObject()
        Public ReadOnly Property VertLine As New AppearanceObject()
        Public ReadOnly Property ViewCaption As New AppearanceObject()
    End Class

    Public Class GridOptionsBehavior
        Public Property [ReadOnly] As Boolean
        Public Property Editable As Boolean = True
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowGroup As Boolean = True
    End Class

    Public Class GridOptionsFilter
        Public Property AllowAutoFilterConditionChange As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class OptionsColumnLayout
        Public Property StoreAllOptions As Boolean
    End Class

    Public Class GridOptionsLayout
        Public ReadOnly Property Columns As New OptionsColumnLayout()
        Public Property StoreAllOptions As Boolean
    End Class

    Public Class GridOptionsMenu
        Public Property ShowAddNewSummaryItem As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
    End Class

    Public Class GridOptionsView
        Private ReadOnly m_view As GridView
        Private m_showPreview As Boolean

        Friend Sub New(view As GridView)
            m_view = view
        End Sub

        ''' <summary>
        ''' RowAutoHeight, ShowAutoFilterRow, ShowFooter and ShowGroupPanel are only stored here.
        ''' DevExpress acts on each of them, growing rows to fit and showing the auto-filter row,
        ''' the footer and the group panel.
        ''' </summary>
        Public Property AutoCalcPreviewLineCount As Boolean
        Public Property RowAutoHeight As Boolean
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property WaitAnimationOptions As WaitAnimationOptions

        ''' <summary>Shows each row's preview text (PreviewFieldName, CalcPreviewText) in a last, extra column.</summary>
        Public Property ShowPreview As Boolean
            Get
                Return m_showPreview
            End Get
            Set(value As Boolean)
                m_showPreview = value
                m_view.RefreshColumns()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The rows of the grid's DataTable through a DataView (ActiveFilterString, column sorting), with the
    ''' visible columns in VisibleIndex order. Row handles are positions in the shown rows.
    ''' </summary>
    Public Class GridView
        Inherits BaseView

        Private m_view As DataView
        Private m_filter As String = ""
        Private m_groupCount As Integer
        Private ReadOnly m_shown As New List(Of GridColumn)()
        Private m_building As Boolean
        Private m_hooked As DataGridView
        Private m_previewField As String = ""
        ' The rows each expression rule holds for, worked out once for the rows shown.
        Private ReadOnly m_ruleRows As New Dictionary(Of GridFormatRule, HashSet(Of DataRow))()

        Public Event CustomColumnDisplayText As CustomColumnDisplayTextEventHandler
        Public Event CalcPreviewText As CalcPreviewTextEventHandler
        Public Event DoubleClick As EventHandler

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            SortInfo = New GridColumnSortInfoCollection(Me)
            OptionsView = New GridOptionsView(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
        Public ReadOnly Property FormatRules As New List(Of GridFormatRule)()
        Public ReadOnly Property Appearance As New GridViewAppearances()
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior()
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization()
        Public ReadOnly Property OptionsFilter As New GridOptionsFilter()
        Public ReadOnly Property OptionsLayout As New GridOptionsLayout()
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu()
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection()
        Public ReadOnly Property OptionsView As GridOptionsView
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property CustomizationFormBounds As Rectangle

        Public Property PreviewFieldName As String
            Get
                Return m_previewField
            End Get
            Set(value As String)
                m_previewField = If(value, "")
                RefreshColumns()
            End Set
        End Property

        Private ReadOnly Property GridOf As DataGridView
            Get
                If GridControl Is Nothing OrElse GridControl.MainView IsNot Me Then Return Nothing
                Return GridControl.Grid
            End Get
        End Property

        ' ---------------- data ----------------

        ''' <summary>Filter criteria, as set; the rows shown are those the DataView's RowFilter (from CriteriaFilter) keeps.</summary>
        Public Property ActiveFilterString As String
            Get
                Return m_filter
            End Get
            Set(value As String)
                m_filter = If(value, "")
                RefreshData()
            End Set
        End Property

        ''' <summary>
        ''' DevExpress draws a collapsible group row for each distinct value of the grouping
        ''' columns. Here grouping only puts those columns first in the DataView sort, so every data
        ''' row stays a plain row, and GroupInterval is never read.
        ''' </summary>
        Public Property GroupCount As Integer
            Get
                Return Columns.Where(Function(c) c.GroupIndex >= 0).Count()
            End Get
            Set(value As Integer)
                m_groupCount = value
                ApplyGroupCount()
            End Set
        End Property

        ''' <summary>The first GroupCount entries of SortInfo are the grouping columns.</summary>
        Friend Sub ApplyGroupCount()
            For i As Integer = 0 To SortInfo.Count - 1
                SortInfo(i).Column?.SetGroupIndex(If(i < m_groupCount, i, -1))
            Next
            RefreshData()
        End Sub

        Public ReadOnly Property RowCount As Integer
            Get
                Return If(m_view Is Nothing, 0, m_view.Count)
            End Get
        End Property

        Private Function GetRow(rowHandle As Integer) As DataRow
            If m_view Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= m_view.Count Then Return Nothing
            Return m_view(rowHandle).Row
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Return GetRow(rowHandle)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim r As DataRow = GetRow(rowHandle)
            If r Is Nothing OrElse String.IsNullOrEmpty(fieldName) OrElse Not r.Table.Columns.Contains(fieldName) Then Return Nothing
            Return r(fieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            Return GetRowCellValue(rowHandle, column?.FieldName)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        ''' <summary>The shown text of a cell: editor and DisplayFormat, then CustomColumnDisplayText.</summary>
        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            Dim r As DataRow = GetRow(rowHandle)
            Dim value As Object = Nothing
            If r IsNot Nothing AndAlso r.Table.Columns.Contains(column.FieldName) Then value = r(column.FieldName)
            Dim text As String = FormatValue(column, value)
            Dim e As New CustomColumnDisplayTextEventArgs(column, value, text, r)
            RaiseEvent CustomColumnDisplayText(Me, e)
            Return If(e.DisplayText, "")
        End Function

        Friend Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Dim c As GridColumn = Columns.ColumnByFieldName(fieldName)
            If c Is Nothing Then Return Convert.ToString(GetRowCellValue(rowHandle, fieldName))
            Return GetRowCellDisplayText(rowHandle, c)
        End Function

        Private Shared Function FormatValue(column As GridColumn, value As Object) As String
            If value Is DBNull.Value Then value = Nothing
            Dim edit As RepositoryItem = column.ColumnEdit
            If TypeOf edit Is RepositoryItemTimeEdit AndAlso value IsNot Nothing Then
                Dim e As New ConvertEditValueEventArgs(value)
                DirectCast(edit, RepositoryItemTimeEdit).RaiseParseEditValue(e)
                If e.Handled Then Return Convert.ToString(e.Value)
            End If
            If TypeOf edit Is RepositoryItemImageComboBox Then
                Dim item As ImageComboBoxItem = DirectCast(edit, RepositoryItemImageComboBox).FindItem(value)
                If item IsNot Nothing AndAlso item.Description <> "" Then Return item.Description
            End If
            If TypeOf edit Is RepositoryItemCheckEdit Then
                Return If(RepositoryItemCheckEdit.ToChecked(value), "True", "False")
            End If
            If column.DisplayFormat.FormatType <> FormatType.None Then Return column.DisplayFormat.GetDisplayText(value)
            If edit IsNot Nothing AndAlso edit.DisplayFormat.FormatType <> FormatType.None Then Return edit.DisplayFormat.GetDisplayText(value)
            If value Is Nothing Then Return ""
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>Rebuilds the DataView (filter, sort) over the data source and the grid's rows.</summary>
        Friend Sub RefreshData()
            If m_init > 0 OrElse GridControl Is Nothing Then Return
            m_ruleRows.Clear()
            Dim table As DataTable = GridControl.SourceTable
            If table Is Nothing Then
                m_view = Nothing
            Else
                If Columns.Count = 0 Then
                    m_init += 1
                    For Each dc As DataColumn In table.Columns
                        Columns.AddVisible(dc.ColumnName)
                    Next
                    m_init -= 1
                End If
                m_view = New DataView(table)
                Try
                    m_view.Sort = SortExpression(table)
                Catch ex As Exception
                    Console.Error.WriteLine("GridView " & Name & ": sort not applied: " & ex.Message)
                End Try
                If m_filter <> "" Then
                    Try
                        m_view.RowFilter = DevExpress.Export.CriteriaFilter.ToRowFilter(m_filter)
                    Catch ex As Exception
                        m_view.RowFilter = ""
                        Console.Error.WriteLine("GridView " & Name & ": filter """ & m_filter & """ not applied: " & ex.Message)
                    End Try
                End If
            End If
            RefreshColumns()
        End Sub

        ''' <summary>Grouping columns first (by GroupIndex), then sorted columns (by SortIndex).</summary>
        Private Function SortExpression(table As DataTable) As String
            Dim parts As New List(Of String)()
            Dim grouped = Columns.Where(Function(c) c.GroupIndex >= 0).OrderBy(Function(c) c.GroupIndex)
            Dim sorted = Columns.Where(Function(c) c.GroupIndex < 0 AndAlso c.SortOrder <> ColumnSortOrder.None).OrderBy(Function(c) c.SortIndex)
            For Each c As GridColumn In grouped.Concat(sorted)
                If c.FieldName = "" OrElse Not table.Columns.Contains(c.FieldName) Then Continue For
                parts.Add("[" & c.FieldName.Replace("]", "\]") & "]" & If(c.SortOrder = ColumnSortOrder.Descending, " DESC", " ASC"))
            Next
            Return String.Join(", ", parts)
        End Function

        ''' <summary>Shows the visible columns in VisibleIndex order (renumbered 0..n-1) and the current rows.</summary>
        Friend Sub RefreshColumns()
            Dim dgv As DataGridView = GridOf
            If m_init > 0 OrElse dgv Is Nothing Then Return
            HookGrid(dgv)
            Dim focused As Integer = FocusedRowHandle
            m_building = True
            Try
                m_shown.Clear()
                m_shown.AddRange(Columns.Where(Function(c) c.Visible).
                                 Select(Function(c, i) New With {c, i}).
                                 OrderBy(Function(x) x.c.RawVisibleIndex).ThenBy(Function(x) x.i).
                                 Select(Function(x) x.c))
                For i As Integer = 0 To m_shown.Count - 1
                    m_shown(i).SetVisibleIndex(i)
                Next
                dgv.SuspendLayout()
                dgv.RowCount = 0
                dgv.Columns.Clear()
                For Each c As GridColumn In m_shown
                    Dim dc As DataGridViewColumn
                    If TypeOf c.ColumnEdit Is RepositoryItemCheckEdit Then
                        dc = New DataGridViewCheckBoxColumn()
                    Else
                        dc = New DataGridViewTextBoxColumn()
                    End If
                    dc.Tag = c
                    dc.HeaderText = c.HeaderText
                    dc.Width = Math.Max(5, c.Width)
                    dc.SortMode = DataGridViewColumnSortMode.Programmatic
                    dc.ToolTipText = c.ToolTip
                    dgv.Columns.Add(dc)
                    dc.HeaderCell.SortGlyphDirection = If(c.SortOrder = ColumnSortOrder.Ascending, SortOrder.Ascending,
                                                         If(c.SortOrder = ColumnSortOrder.Descending, SortOrder.Descending, SortOrder.None))
                Next
                If OptionsView.ShowPreview AndAlso m_shown.Count > 0 Then
                    dgv.Columns.Add(New DataGridViewTextBoxColumn() With {.HeaderText = "", .Width = 300, .SortMode = DataGridViewColumnSortMode.NotSortable})
                End If
                If m_shown.Count > 0 Then dgv.RowCount = RowCount
                dgv.ResumeLayout()
            Finally
                m_building = False
            End Try
            If focused >= 0 AndAlso focused < RowCount Then FocusedRowHandle = focused
            dgv.Invalidate()
        End Sub

        Friend Sub UpdateHeader(c As GridColumn)
            Dim dc As DataGridViewColumn = FindGridColumn(c)
            If dc Is Nothing Then Return
            m_building = True
            dc.HeaderText = c.HeaderText
            dc.Width = Math.Max(5, c.Width)
            dc.ToolTipText = c.ToolTip
            m_building = False
        End Sub

        Private Function FindGridColumn(c As GridColumn) As DataGridViewColumn
            If GridOf Is Nothing Then Return Nothing
            Return GridOf.Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(Function(d) d.Tag Is c)
        End Function

        Friend Sub OnColumnChanged()
            RefreshColumns()
        End Sub

        Protected Overrides Sub OnEndInit()
            RefreshData()
        End Sub

        Protected Overrides Sub OnAttached()
            RefreshData()
        End Sub

        Friend Sub Detach()
            If m_hooked Is Nothing Then Return
            RemoveHandler m_hooked.CellValueNeeded, AddressOf OnCellValueNeeded
            RemoveHandler m_hooked.CellFormatting, AddressOf OnCellFormatting
            RemoveHandler m_hooked.ColumnHeaderMouseClick, AddressOf OnHeaderClick
            RemoveHandler m_hooked.ColumnWidthChanged, AddressOf OnColumnWidthChanged
            RemoveHandler m_hooked.ColumnDisplayIndexChanged, AddressOf OnColumnDisplayIndexChanged
            m_hooked = Nothing
        End Sub

        Private Sub HookGrid(dgv As DataGridView)
            If m_hooked Is dgv Then Return
            Detach()
            m_hooked = dgv
            AddHandler dgv.CellValueNeeded, AddressOf OnCellValueNeeded
            AddHandler dgv.CellFormatting, AddressOf OnCellFormatting
            AddHandler dgv.ColumnHeaderMouseClick, AddressOf OnHeaderClick
            AddHandler dgv.ColumnWidthChanged, AddressOf OnColumnWidthChanged
            AddHandler dgv.ColumnDisplayIndexChanged, AddressOf OnColumnDisplayIndexChanged
        End Sub

        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        Private Sub OnCellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            If e.ColumnIndex < 0 OrElse e.RowIndex >= RowCount Then Return
            If e.ColumnIndex = m_shown.Count Then
                e.Value = PreviewText(e.RowIndex)
                Return
            End If
            If e.ColumnIndex > m_shown.Count Then Return
            Dim c As GridColumn = m_shown(e.ColumnIndex)
            If TypeOf c.ColumnEdit Is RepositoryItemCheckEdit Then
                e.Value = RepositoryItemCheckEdit.ToChecked(GetRowCellValue(e.RowIndex, c))
            Else
                e.Value = GetRowCellDisplayText(e.RowIndex, c)
            End If
        End Sub

        ''' <summary>The text of PreviewFieldName, as CalcPreviewText leaves it.</summary>
        Private Function PreviewText(rowHandle As Integer) As String
            Dim text As String = If(m_previewField <> "", GetRowCellDisplayText(rowHandle, m_previewField), "")
            Dim a As New CalcPreviewTextEventArgs(rowHandle, text)
            RaiseEvent CalcPreviewText(Me, a)
            Return If(a.PreviewText, "")
        End Function

        ''' <summary>A header click sorts by that column (ascending, then descending), keeping the grouping columns first.</summary>
        Private Sub OnHeaderClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.Button <> MouseButtons.Left OrElse e.ColumnIndex < 0 OrElse e.ColumnIndex >= m_shown.Count Then Return
            Dim c As GridColumn = m_shown(e.ColumnIndex)
            Dim order As ColumnSortOrder = If(c.SortOrder = ColumnSortOrder.Ascending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending)
            For Each other As GridColumn In Columns
                If other IsNot c AndAlso other.GroupIndex < 0 Then other.SetSort(ColumnSortOrder.None, -1)
            Next
            c.SetSort(order, 0)
            RefreshData()
        End Sub

        Private Sub OnColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If m_building Then Return
            Dim c As GridColumn = TryCast(e.Column.Tag, GridColumn)
            If c IsNot Nothing Then c.SetWidth(e.Column.Width)
        End Sub

        Private Sub OnColumnDisplayIndexChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If m_building Then Return
            For Each dc As DataGridViewColumn In GridOf.Columns
                TryCast(dc.Tag, GridColumn)?.SetVisibleIndex(dc.DisplayIndex)
            Next
        End Sub

        ' ---------------- conditional formatting ----------------

        ''' <summary>
        ''' Each format rule that holds for the row sets the appearance it uses on the whole row (ApplyToRow),
        ''' or else on the cell of ColumnApplyTo, or of Column; where two set the same, the later rule wins.
        ''' </summary>
        Private Sub OnCellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If FormatRules.Count = 0 OrElse e.ColumnIndex < 0 OrElse e.ColumnIndex > m_shown.Count Then Return
            Dim row As DataRow = GetRow(e.RowIndex)
            If row Is Nothing Then Return
            Dim column As GridColumn = If(e.ColumnIndex < m_shown.Count, m_shown(e.ColumnIndex), Nothing)
            For Each rule As GridFormatRule In FormatRules
                Dim look As FormatConditionRuleAppearanceBase = TryCast(rule.Rule, FormatConditionRuleAppearanceBase)
                If look Is Nothing Then Continue For
                If Not rule.ApplyToRow AndAlso (column Is Nothing OrElse If(rule.ColumnApplyTo, rule.Column) IsNot column) Then Continue For
                If Not RuleHolds(rule, row) Then Continue For
                With look.Appearance
                    If .Options.UseForeColor Then e.CellStyle.ForeColor = .ForeColor
                    If .Options.UseBackColor Then e.CellStyle.BackColor = .BackColor
                    If .Options.UseFont AndAlso .Font IsNot Nothing Then e.CellStyle.Font = .Font
                End With
            Next
        End Sub

        ''' <summary>A value rule compares the value of its Column with Value1; an expression goes through the criteria translation.</summary>
        Private Function RuleHolds(rule As GridFormatRule, row As DataRow) As Boolean
            Dim valueRule As FormatConditionRuleValue = TryCast(rule.Rule, FormatConditionRuleValue)
            If valueRule IsNot Nothing AndAlso valueRule.Condition <> FormatCondition.Expression Then
                Return ValueHolds(valueRule, row, rule.Column)
            End If
            Dim expression As String = If(valueRule IsNot Nothing, valueRule.Expression, DirectCast(rule.Rule, FormatConditionRuleExpression).Expression)
            Dim rows As HashSet(Of DataRow) = Nothing
            If Not m_ruleRows.TryGetValue(rule, rows) Then
                rows = New HashSet(Of DataRow)()
                Try
                    For Each v As DataRowView In New DataView(row.Table, DevExpress.Export.CriteriaFilter.ToRowFilter(expression), "", DataViewRowState.CurrentRows)
                        rows.Add(v.Row)
                    Next
                Catch ex As Exception
                    Console.Error.WriteLine("GridView " & Name & ": format rule """ & rule.Name & """ not applied: " & ex.Message)
                End Try
                m_ruleRows(rule) = rows
            End If
            Return rows.Contains(row)
        End Function

        ''' <summary>Value1 is converted to the column's type first (a check box's True against a 0/1 number).</summary>
        Private Shared Function ValueHolds(valueRule As FormatConditionRuleValue, row As DataRow, column As GridColumn) As Boolean
            If column Is Nothing OrElse valueRule.Value1 Is Nothing OrElse Not row.Table.Columns.Contains(column.FieldName) Then Return False
            Dim cell As Object = row(column.FieldName)
            If cell Is DBNull.Value Then Return False
            Dim value1 As Object
            Try
                value1 = Convert.ChangeType(valueRule.Value1, row.Table.Columns(column.FieldName).DataType, CultureInfo.InvariantCulture)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                Return False
            End Try
            Dim order As Integer = Comparer.Default.Compare(cell, value1)
            ' Only Equal, Greater, GreaterOrEqual and LessOrEqual are tested, and Value2 is never
            ' read. Every other condition gives False here, while DevExpress evaluates its other
            ' conditions too, such as Less, NotEqual and Between.
            Select Case valueRule.Condition
                Case FormatCondition.Equal : Return order = 0
                Case FormatCondition.Greater : Return order > 0
                Case FormatCondition.GreaterOrEqual : Return order >= 0
                Case FormatCondition.LessOrEqual : Return order <= 0
                Case Else : Return False
            End Select
        End Function

        ' ---------------- focus and selection ----------------

        ''' <summary>The focused row (-1 = none).</summary>
        Public Property FocusedRowHandle As Integer
            Get
                If GridOf Is Nothing OrElse GridOf.RowCount = 0 Then Return -1
                Return GridOf.CurrentCellAddress.Y
            End Get
            Set(value As Integer)
                Dim dgv As DataGridView = Me.GridOf
                If dgv Is Nothing Then Return
                Try
                    If value < 0 OrElse value >= dgv.RowCount OrElse dgv.ColumnCount = 0 Then
                        dgv.CurrentCell = Nothing
                        dgv.ClearSelection()
                    Else
                        dgv.CurrentCell = dgv(dgv.CurrentCellAddress.X.Clamp(0, dgv.ColumnCount - 1), value)
                        dgv.Rows(value).Selected = True
                    End If
                Catch ex As InvalidOperationException
                End Try
            End Set
        End Property

        Public Function GetSelectedRows() As Integer()
            Dim dgv As DataGridView = Me.GridOf
            If dgv Is Nothing Then Return New Integer() {}
            Dim rows As Integer() = dgv.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) r.Index).OrderBy(Function(i) i).ToArray()
            If rows.Length = 0 AndAlso FocusedRowHandle >= 0 Then rows = {FocusedRowHandle}
            Return rows
        End Function

        ' ---------------- columns and grouping ----------------

        Public Sub ClearSorting()
            For Each c As GridColumn In Columns
                If c.GroupIndex < 0 Then c.SetSort(ColumnSortOrder.None, -1)
            Next
            RefreshData()
        End Sub

        ''' <summary>Group rows are not drawn: every row is always shown.</summary>
        Public Sub ExpandAllGroups()
        End Sub

        ''' <summary>Widths to fit the header and the cells on screen.</summary>
        Public Sub BestFitColumns()
            Dim dgv As DataGridView = Me.GridOf
            If dgv Is Nothing Then Return
            Dim first As Integer = Math.Max(0, dgv.FirstDisplayedScrollingRowIndex)
            Dim last As Integer = Math.Min(RowCount, first + Math.Max(dgv.DisplayedRowCount(True), 30)) - 1
            For Each dc As DataGridViewColumn In dgv.Columns
                Dim c As GridColumn = TryCast(dc.Tag, GridColumn)
                If c Is Nothing Then Continue For
                Dim w As Integer = TextRenderer.MeasureText(dc.HeaderText, dgv.ColumnHeadersDefaultCellStyle.Font).Width + 24
                If Not TypeOf c.ColumnEdit Is RepositoryItemCheckEdit Then
                    For r As Integer = first To last
                        w = Math.Max(w, TextRenderer.MeasureText(GetRowCellDisplayText(r, c), dgv.Font).Width + 8)
                    Next
                End If
                c.SetWidth(w)
                dc.Width = w
            Next
        End Sub

        ' ---------------- layout ----------------

        ''' <summary>Writes each column's visibility, order, width, sorting and grouping.</summary>
        Public Sub SaveLayoutToXml(path As String)
            ' The file has its own GridLayout/Column form holding just these attributes.
            ' DevExpress writes its serializer's layout format with many more options, so a layout
            ' saved by one is not restored by the other.
            Dim settings As New XmlWriterSettings() With {.Indent = True}
            Using w As XmlWriter = XmlWriter.Create(path, settings)
                w.WriteStartElement("GridLayout")
                For Each c As GridColumn In Columns
                    w.WriteStartElement("Column")
                    w.WriteAttributeString("Name", c.Name)
                    w.WriteAttributeString("FieldName", c.FieldName)
                    w.WriteAttributeString("Visible", XmlConvert.ToString(c.Visible))
                    w.WriteAttributeString("VisibleIndex", XmlConvert.ToString(c.VisibleIndex))
                    w.WriteAttributeString("Width", XmlConvert.ToString(c.Width))
                    w.WriteAttributeString("SortOrder", c.SortOrder.ToString())
                    w.WriteAttributeString("SortIndex", XmlConvert.ToString(c.SortIndex))
                    w.WriteAttributeString("GroupIndex", XmlConvert.ToString(c.GroupIndex))
                    w.WriteEndElement()
                Next
                w.WriteEndElement()
            End Using
        End Sub

        ''' <summary>Reads back what SaveLayoutToXml wrote; columns are matched by Name, else by FieldName.</summary>
        Public Sub RestoreLayoutFromXml(path As String)
            Dim doc As New XmlDocument()
            Try
                doc.Load(path)
            Catch ex As Exception
                Console.Error.WriteLine("GridView " & Name & ": layout " & path & " not read: " & ex.Message)
                Return
            End Try
            For Each el As XmlElement In doc.SelectNodes("/GridLayout/Column")
                Dim name As String = el.GetAttribute("Name")
                Dim field As String = el.GetAttribute("FieldName")
                Dim c As GridColumn = Nothing
                If name <> "" Then c = Columns.FirstOrDefault(Function(x) x.Name = name)
                If c Is Nothing AndAlso field <> "" Then c = Columns.FirstOrDefault(Function(x) x.FieldName = field)
                If c Is Nothing Then Continue For
                Dim order As ColumnSortOrder = ColumnSortOrder.None
                [Enum].TryParse(el.GetAttribute("SortOrder"), order)
                c.SetLayout(XmlConvert.ToBoolean(el.GetAttribute("Visible")),
                            XmlConvert.ToInt32(el.GetAttribute("VisibleIndex")),
                            XmlConvert.ToInt32(el.GetAttribute("Width")),
                            order,
                            XmlConvert.ToInt32(el.GetAttribute("SortIndex")),
                            XmlConvert.ToInt32(el.GetAttribute("GroupIndex")))
            Next
            RefreshData()
        End Sub

        ' ---------------- export ----------------

        Private Sub CollectShown(ByRef headers As List(Of String), ByRef rows As List(Of String()))
            Dim cols As List(Of GridColumn) = Columns.Where(Function(c) c.Visible).
                                              Select(Function(c, i) New With {c, i}).
                                              OrderBy(Function(x) x.c.RawVisibleIndex).ThenBy(Function(x) x.i).
                                              Select(Function(x) x.c).ToList()
            headers = cols.Select(Function(c) c.HeaderText).ToList()
            rows = New List(Of String())()
            For r As Integer = 0 To RowCount - 1
                Dim handle As Integer = r
                rows.Add(cols.Select(Function(c) GetRowCellDisplayText(handle, c)).ToArray())
            Next
        End Sub

        Public Sub ExportToXlsx(path As String)
            Dim h As List(Of String) = Nothing, rows As List(Of String()) = Nothing
            CollectShown(h, rows)
            DevExpress.Export.GridExport.ExportXlsx(path, h, rows)
        End Sub

        Public Sub ExportToPdf(path As String)
            Dim h As List(Of String) = Nothing, rows As List(Of String()) = Nothing
            CollectShown(h, rows)
            DevExpress.Export.GridExport.ExportPdf(path, h, rows)
        End Sub

        Public Sub ExportToHtml(path As String)
            Dim h As List(Of String) = Nothing, rows As List(Of String()) = Nothing
            CollectShown(h, rows)
            DevExpress.Export.GridExport.ExportHtml(path, h, rows)
        End Sub

        Public Sub ExportToText(path As String)
            Dim h As List(Of String) = Nothing, rows As List(Of String()) = Nothing
            CollectShown(h, rows)
            DevExpress.Export.GridExport.ExportText(path, h, rows)
        End Sub
    End Class

    Friend Module IntegerExtensions
        <Runtime.CompilerServices.Extension>
        Friend Function Clamp(value As Integer, min As Integer, max As Integer) As Integer
            Return Math.Max(min, Math.Min(max, value))
        End Function
    End Module

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Enum AutoFilterCondition
        [Default]
        [Like]
        Contains
        BeginsWith
        EndsWith
    End Enum

    Public Enum FilterPopupMode
        [Default]
        List
        CheckedList
        [Date]
        DateSmart
        DateAlt
        Excel
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowShowHide As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property ShowCaption As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowAutoFilter As Boolean = True
        Public Property AllowFilterModeChanging As DefaultBoolean = DefaultBoolean.Default
        Public Property AutoFilterCondition As AutoFilterCondition
        Public Property FilterBySortField As DefaultBoolean = DefaultBoolean.Default
        Public Property FilterPopupMode As FilterPopupMode
        Public Property ImmediateUpdatePopupDateFilterOnDateChange As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowBlanksFilterItems As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridColumnImageOptions
        Public Property Image As Image
        Public Property SvgImage As SvgImage
        Public Property SvgImageSize As Size
    End Class

    Public Class GridSummaryItemCollection
        Inherits Collection(Of GridSummaryItem)

        Public Sub AddRange(items As GridSummaryItem())
            For Each i As GridSummaryItem In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>A column of a GridView: the field it shows, its caption, place, width, sorting and editor.</summary>
    Public Class GridColumn
        Inherits Component

        Private m_caption As String = ""
        Private m_fieldName As String = ""
        Private m_visible As Boolean
        Private m_visibleIndex As Integer = -1
        Private m_width As Integer = 75
        Private m_sortOrder As ColumnSortOrder = ColumnSortOrder.None
        Private m_sortIndex As Integer = -1
        Private m_groupIndex As Integer = -1
        Private m_edit As RepositoryItem
        Private m_toolTip As String = ""

        Friend View As GridView

        Public Property Name As String = ""
        Public Property GroupInterval As ColumnGroupInterval
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property ImageOptions As New GridColumnImageOptions()
        Public ReadOnly Property OptionsColumn As New OptionsColumn()
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter()
        Public ReadOnly Property AppearanceCell As New AppearanceObject()
        Public ReadOnly Property AppearanceHeader As New AppearanceObject()
        ''' <summary>
        ''' Summary items are only stored: no total is computed or shown. DevExpress shows column
        ''' summaries in the footer when ShowFooter is on.
        ''' </summary>
        Public ReadOnly Property Summary As New GridSummaryItemCollection()

        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(value As String)
                m_caption = If(value, "")
                View?.UpdateHeader(Me)
            End Set
        End Property

        Friend ReadOnly Property HeaderText As String
            Get
                If Not OptionsColumn.ShowCaption Then Return ""
                Return If(m_caption <> "", m_caption, m_fieldName)
            End Get
        End Property

        Public Property ToolTip As String
            Get
                Return m_toolTip
            End Get
            Set(value As String)
                m_toolTip = If(value, "")
                View?.UpdateHeader(Me)
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return m_fieldName
            End Get
            Set(value As String)
                m_fieldName = If(value, "")
                View?.RefreshData()
            End Set
        End Property

        Public Property ColumnEdit As RepositoryItem
            Get
                Return m_edit
            End Get
            Set(value As RepositoryItem)
                m_edit = value
                View?.OnColumnChanged()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return m_width
            End Get
            Set(value As Integer)
                m_width = value
                View?.UpdateHeader(Me)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(value As Boolean)
                If value = m_visible Then Return
                m_visible = value
                ' Made visible without a place: it goes after the other visible columns.
                If value AndAlso m_visibleIndex < 0 Then m_visibleIndex = Integer.MaxValue
                View?.OnColumnChanged()
            End Set
        End Property

        ''' <summary>Position among the visible columns; -1 when hidden. Setting it to 0 or more shows the column.</summary>
        Public Property VisibleIndex As Integer
            Get
                Return If(m_visible, m_visibleIndex, -1)
            End Get
            Set(value As Integer)
                m_visible = value >= 0
                m_visibleIndex = If(value >= 0, value, -1)
                View?.OnColumnChanged()
            End Set
        End Property

        Friend ReadOnly Property RawVisibleIndex As Integer
            Get
                Return m_visibleIndex
            End Get
        End Property

        Public Property SortOrder As ColumnSortOrder
            Get
                Return m_sortOrder
            End Get
            Set(value As ColumnSortOrder)
                m_sortOrder = value
                If value <> ColumnSortOrder.None AndAlso m_sortIndex < 0 AndAlso View IsNot Nothing Then
                    m_sortIndex = View.Columns.Max(Function(c) c.SortIndex) + 1
                End If
                If value = ColumnSortOrder.None Then m_sortIndex = -1
                View?.RefreshData()
            End Set
        End Property

        Public Property SortIndex As Integer
            Get
                Return m_sortIndex
            End Get
            Set(value As Integer)
                m_sortIndex = value
                If value >= 0 AndAlso m_sortOrder = ColumnSortOrder.None Then m_sortOrder = ColumnSortOrder.Ascending
                If value < 0 Then m_sortOrder = ColumnSortOrder.None
                View?.RefreshData()
            End Set
        End Property

        Public Property GroupIndex As Integer
            Get
                Return m_groupIndex
            End Get
            Set(value As Integer)
                SetGroupIndex(value)
                View?.RefreshData()
            End Set
        End Property

        ' Changes without refreshing the view (the caller refreshes once).
        Friend Sub SetVisibleIndex(i As Integer)
            m_visibleIndex = i
        End Sub

        Friend Sub SetWidth(w As Integer)
            m_width = w
        End Sub

        Friend Sub SetSort(order As ColumnSortOrder, index As Integer)
            m_sortOrder = order
            m_sortIndex = If(order = ColumnSortOrder.None, -1, index)
        End Sub

        Friend Sub SetGroupIndex(i As Integer)
            m_groupIndex = i
            If i >= 0 AndAlso m_sortOrder = ColumnSortOrder.None Then m_sortOrder = ColumnSortOrder.Ascending
        End Sub

        Friend Sub SetLayout(visible As Boolean, visibleIndex As Integer, width As Integer, order As ColumnSortOrder, sortIndex As Integer, groupIndex As Integer)
            m_visible = visible
            m_visibleIndex = If(visible, Math.Max(0, visibleIndex), -1)
            m_width = width
            SetSort(order, sortIndex)
            m_groupIndex = groupIndex
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)

        Private ReadOnly m_view As GridView

        Friend Sub New(view As GridView)
            m_view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Friend Function ColumnByFieldName(fieldName As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Sub AddRange(columns As GridColumn())
            For Each c As GridColumn In columns
                Items.Add(c)
                c.View = m_view
            Next
            m_view.RefreshData()
        End Sub

        ''' <summary>A new visible column for fieldName, after the other visible columns.</summary>
        Public Function AddVisible(fieldName As String, Optional caption As String = Nothing) As GridColumn
            Dim c As New GridColumn() With {.FieldName = fieldName, .Caption = If(caption, fieldName), .Name = "col" & fieldName}
            c.Visible = True
            Add(c)
            Return c
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = m_view
            m_view.OnColumnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).View = Nothing
            MyBase.RemoveItem(index)
            m_view.OnColumnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c As GridColumn In Me
                c.View = Nothing
            Next
            MyBase.ClearItems()
            m_view.OnColumnChanged()
        End Sub
    End Class

    Public Class GridColumnSortInfo
        Public Sub New()
        End Sub

        Public Sub New(column As GridColumn, sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub

        Public Property Column As GridColumn
        Public Property SortOrder As ColumnSortOrder
    End Class

    ''' <summary>The sorting columns in order; the first GroupCount of them are the grouping columns.</summary>
    Public Class GridColumnSortInfoCollection
        Inherits Collection(Of GridColumnSortInfo)

        Private ReadOnly m_view As GridView

        Friend Sub New(view As GridView)
            m_view = view
        End Sub

        Public Sub AddRange(infos As GridColumnSortInfo())
            For Each i As GridColumnSortInfo In infos
                Items.Add(i)
            Next
            Apply()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumnSortInfo)
            MyBase.InsertItem(index, item)
            Apply()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each i As GridColumnSortInfo In Me
                i.Column?.SetSort(ColumnSortOrder.None, -1)
                i.Column?.SetGroupIndex(-1)
            Next
            MyBase.ClearItems()
            m_view.RefreshData()
        End Sub

        Private Sub Apply()
            For i As Integer = 0 To Count - 1
                Me(i).Column?.SetSort(Me(i).SortOrder, i)
            Next
            m_view.ApplyGroupCount()
        End Sub
    End Class

End Namespace
