' Stand-in for DevExpress: GridControl hosts a DataGridView; its GridView shows a DataTable through the view's GridColumns (XtraGrid).
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid
    Public Class GridSummaryItem
        Public Property SummaryType As Data.SummaryItemType
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As Data.SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub
    End Class

    ''' <summary>
    ''' The DataGridView inside a GridControl. A handler may close (and so dispose) the form while the
    ''' grid is still handling the double click or key; the grid's own work after the event then has
    ''' nothing left to act on and is skipped.
    ''' </summary>
    Friend Class Surface
        Inherits DataGridView

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            Try
                MyBase.OnDoubleClick(e)
            Catch ex As ObjectDisposedException When IsDisposed
            End Try
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            Try
                MyBase.OnKeyDown(e)
            Catch ex As ObjectDisposedException When IsDisposed
            End Try
        End Sub
    End Class

    ''' <summary>
    ''' Hosts a DataGridView (Controls(0)) that MainView fills. The DataGridView's KeyDown and DoubleClick
    ''' are raised as this control's KeyDown and DoubleClick.
    ''' </summary>
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize
        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Friend ReadOnly Grid As New Surface With {
            .Dock = DockStyle.Fill, .AutoGenerateColumns = False, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False, .BackgroundColor = SystemColors.Window,
            .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2, .AllowUserToResizeRows = False}
        Private _main As BaseView
        Private _dataSource As Object

        Public Sub New()
            Controls.Add(Grid)
            AddHandler Grid.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler Grid.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler Grid.CurrentCellChanged, Sub(s, e) View?.OnCurrentCellChanged()
            AddHandler Grid.DataBindingComplete, Sub(s, e) View?.SyncCurrentCell()
            AddHandler Grid.Sorted, Sub(s, e) View?.OnSorted()
            AddHandler Grid.CellFormatting, Sub(s, e) View?.OnCellFormatting(e)
            AddHandler Grid.RowPrePaint, Sub(s, e) View?.OnRowPrePaint(e)
            AddHandler Grid.CellClick, Sub(s, e) View?.OnCellClick(e)
            AddHandler Grid.CellBeginEdit, Sub(s, e) View?.OnCellBeginEdit(e)
            AddHandler Grid.ColumnWidthChanged, Sub(s, e) TryCast(e.Column.Tag, GridColumn)?.SetWidthFromGrid(e.Column.Width)
            SetBounds(0, 0, 400, 200)
        End Sub

        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public Property MenuManager As Object

        Friend ReadOnly Property View As GridView
            Get
                Return TryCast(_main, GridView)
            End Get
        End Property

        Public Property MainView As BaseView
            Get
                Return _main
            End Get
            Set(value As BaseView)
                _main = value
                If value Is Nothing Then Return
                If value.GridControl IsNot Me Then value.GridControl = Me
                View?.Bind()
            End Set
        End Property

        ''' <summary>A DataTable is shown; anything else (such as "" or Nothing) shows no rows.</summary>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                ' Only a DataTable binds in this stub. DevExpress also binds other list sources,
                ' such as a BindingSource, a DataView or a List.
                _dataSource = value
                View?.Bind()
            End Set
        End Property

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Grid.Focus()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            View?.Bind()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    ''' <summary>A column of a GridView; its settings are shown by the matching DataGridView column.</summary>
    Public Class GridColumn
        Private _view As GridView
        Friend GridColumnUI As DataGridViewColumn
        Private _caption As String = ""
        Private _fieldName As String = ""
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75

        Public Property Name As String = ""
        Public Property DisplayFormat As New FormatInfo
        Public Property AppearanceHeader As New AppearanceObject
        ''' <summary>
        ''' ColumnEdit is never read here, so cells are plain text or tick boxes. DevExpress shows
        ''' and edits the column's cells with this repository item.
        ''' </summary>
        Public Property ColumnEdit As RepositoryItem
        ''' <summary>
        ''' Summary items are only stored: nothing here computes them or shows a footer. DevExpress
        ''' shows each column's summaries in the view footer when OptionsView.ShowFooter is on.
        ''' </summary>
        Public ReadOnly Property Summary As New List(Of GridSummaryItem)

        Public Property View As GridView
            Get
                Return _view
            End Get
            Friend Set(value As GridView)
                _view = value
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                _view?.SyncColumns()
            End Set
        End Property

        Public Function GetCaption() As String
            Return If(_caption <> "", _caption, _fieldName)
        End Function

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                If GridColumnUI IsNot Nothing AndAlso _view IsNot Nothing Then GridColumnUI.DataPropertyName = _view.BoundField(_fieldName)
                _view?.SyncColumns()
            End Set
        End Property

        ''' <summary>Setting True gives the column the next free VisibleIndex; False sets it to -1.</summary>
        Public Property Visible As Boolean
            Get
                Return _visibleIndex >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                _visibleIndex = If(value, If(_view Is Nothing, 0, _view.Columns.Select(Function(c) c.VisibleIndex).DefaultIfEmpty(-1).Max() + 1), -1)
                _view?.SyncColumns()
            End Set
        End Property

        ''' <summary>Place in the display order; -1 hides the column.</summary>
        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = Math.Max(-1, value)
                _view?.SyncColumns()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                If GridColumnUI IsNot Nothing AndAlso GridColumnUI.Width <> value Then GridColumnUI.Width = Math.Max(GridColumnUI.MinimumWidth, value)
            End Set
        End Property

        Friend Sub SetWidthFromGrid(w As Integer)
            _width = w
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)
        Private ReadOnly _view As GridView

        Friend Sub New(view As GridView)
            _view = view
        End Sub

        ''' <summary>The column with this FieldName (or Name), or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return If(Me.FirstOrDefault(Function(c) c.FieldName = fieldName), Me.FirstOrDefault(Function(c) c.Name = fieldName))
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) c.FieldName = fieldName)
        End Function

        Public Sub AddRange(columns As IEnumerable(Of GridColumn))
            For Each c In columns
                Items.Add(c)
                c.View = _view
            Next
            _view.BuildColumns()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
            _view.BuildColumns()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).View = Nothing
            MyBase.RemoveItem(index)
            _view.BuildColumns()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me
                c.View = Nothing
            Next
            MyBase.ClearItems()
            _view.BuildColumns()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Enum ShowFilterPanelMode : [Default] : ShowAlways : Never : End Enum

    ''' <summary>
    ''' These arguments carry no data in this stub, whereas the DevExpress arguments also give the
    ''' newly focused row handle and row object.
    ''' </summary>
    Public Class FocusedRowObjectChangedEventArgs
        Inherits EventArgs
    End Class

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Private _grid As GridControl

        Public Property Name As String = ""

        ''' <summary>The GridControl showing this view; a control without a MainView takes this one.</summary>
        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                If value Is _grid Then Return
                _grid = value
                If value IsNot Nothing AndAlso value.MainView Is Nothing Then value.MainView = Me
            End Set
        End Property

        Public Sub Focus()
            _grid?.Focus()
        End Sub

        ''' <summary>The focused row; negative when no data row is focused.</summary>
        Public MustOverride Property FocusedRowHandle As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Drawing
    Public Class IndicatorObjectInfoArgs
        Public Property IsRowIndicator As Boolean = True
        ''' <summary>Text painted in the row header; a CustomDrawRowIndicator handler sets it.</summary>
        Public Property DisplayText As String = ""
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum GridMultiSelectMode : RowSelect : CellSelect : CheckBoxRowSelect : End Enum

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
        ''' <summary>
        ''' This option is never read here, whereas in DevExpress it controls whether the focused
        ''' cell is highlighted apart from the rest of its row.
        ''' </summary>
        Public Property EnableAppearanceFocusedCell As Boolean = True
    End Class

    ''' <summary>
    ''' Of these options, only ShowIndicator takes effect here, as the row header's visibility.
    ''' DevExpress also acts on the others, such as showing the group panel (on by default), the
    ''' footer, the auto-filter row and the filter panel, and fitting columns to the view's width
    ''' when ColumnAutoWidth is on.
    ''' </summary>
    Public Class GridOptionsView
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ColumnHeaderAutoHeight As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowIndicator As Boolean = True
    End Class

    ''' <summary>
    ''' These options are never read here, whereas in DevExpress AlwaysVisible keeps the find panel
    ''' shown above the rows, with FindNullPrompt as its placeholder text.
    ''' </summary>
    Public Class GridOptionsFind
        Public Property AlwaysVisible As Boolean
        Public Property FindNullPrompt As String = ""
    End Class

    ''' <summary>
    ''' This option is never read here, whereas in DevExpress True makes the Enter key move focus to
    ''' the next column.
    ''' </summary>
    Public Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
    End Class

    Public Class GridViewAppearances
        Public Property HeaderPanel As New AppearanceObject
    End Class

    Public Class RowIndicatorCustomDrawEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, graphics As Graphics, bounds As Rectangle)
            Me.RowHandle = rowHandle
            Me.Graphics = graphics
            Me.Bounds = bounds
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Info As New Drawing.IndicatorObjectInfoArgs
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>True when the handler painted the header itself.</summary>
        Public Property Handled As Boolean
    End Class

    ''' <summary>
    ''' Shows its GridControl's DataTable (through a DataView, so a sort by a header click is the row
    ''' order) in the control's DataGridView. Row handles are row indices in the displayed order.
    ''' </summary>
    Public Class GridView
        Inherits BaseView
        Private Const NoRow As Integer = XtraGrid.GridControl.InvalidRowHandle
        Private _rows As DataView
        Private _sort As String = ""
        Private _focused As Integer = NoRow
        Private _focusedRow As DataRow
        Private ReadOnly _ticked As New HashSet(Of DataRow)
        Private _checkColumn As DataGridViewCheckBoxColumn
        Private _busy As Boolean
        Private _indicatorWidth As Integer = -1

        Public Event FocusedRowObjectChanged(sender As Object, e As FocusedRowObjectChangedEventArgs)
        Public Event CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs)

        Public Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsFind As New GridOptionsFind
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public Property ColumnPanelRowHeight As Integer = -1

        Private ReadOnly Property Ui As DataGridView
            Get
                Return GridControl?.Grid
            End Get
        End Property

        ''' <summary>Width of the row header (the DataGridView's RowHeadersWidth).</summary>
        Public Property IndicatorWidth As Integer
            Get
                Return If(_indicatorWidth > 0 OrElse Ui Is Nothing, _indicatorWidth, Ui.RowHeadersWidth)
            End Get
            Set(value As Integer)
                _indicatorWidth = value
                ApplyOptions()
            End Set
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Return If(_rows Is Nothing, 0, _rows.Count)
            End Get
        End Property

        ''' <summary>Visible columns in display order.</summary>
        Public ReadOnly Property VisibleColumns As List(Of GridColumn)
            Get
                Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
            End Get
        End Property

        ''' <summary>Negative when no data row is focused; a value past the last row focuses the last row.</summary>
        Public Overrides Property FocusedRowHandle As Integer
            Get
                Return _focused
            End Get
            Set(value As Integer)
                If value >= RowCount Then value = If(RowCount > 0, RowCount - 1, NoRow)
                SetFocus(value)
            End Set
        End Property

        Private Function RowAt(rowHandle As Integer) As DataRow
            If _rows Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= _rows.Count Then Return Nothing
            Return _rows(rowHandle).Row
        End Function

        ''' <summary>The cell's value (DBNull for an empty cell), or Nothing for no such row or field.</summary>
        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim row = RowAt(rowHandle)
            If row Is Nothing OrElse fieldName Is Nothing OrElse Not row.Table.Columns.Contains(fieldName) Then Return Nothing
            Return row(fieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            Return GetRowCellValue(rowHandle, column?.FieldName)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(_focused, fieldName)
        End Function

        ''' <summary>The text the cell shows, formatted by the column's DisplayFormat.</summary>
        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            If column Is Nothing Then Return ""
            Return column.DisplayFormat.GetDisplayText(GetRowCellValue(rowHandle, column))
        End Function

        ''' <summary>With MultiSelect and CheckBoxRowSelect: the ticked rows. Otherwise the focused row.</summary>
        Public Function GetSelectedRows() As Integer()
            If OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect Then
                Return Enumerable.Range(0, RowCount).Where(Function(h) _ticked.Contains(RowAt(h))).ToArray()
            End If
            ' With MultiSelect on in RowSelect or CellSelect mode, this stub still returns only
            ' the focused row, even though the DataGridView lets the user select several rows.
            ' DevExpress returns every selected row.
            Return If(_focused >= 0, {_focused}, New Integer() {})
        End Function

        Public Sub BestFitColumns()
            Try
                Ui?.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
            Catch ex As Exception
            End Try
        End Sub

        Friend Function BoundField(fieldName As String) As String
            Return If(_rows IsNot Nothing AndAlso _rows.Table.Columns.Contains(fieldName), fieldName, "")
        End Function

        ''' <summary>Shows the GridControl's current DataSource and focuses its first row (or none).</summary>
        Friend Sub Bind()
            If Ui Is Nothing Then Return
            Dim table = TryCast(GridControl.DataSource, DataTable)
            _busy = True
            Try
                Ui.DataSource = Nothing
                _ticked.Clear()
                _rows = If(table Is Nothing, Nothing, New DataView(table))
                _sort = If(_rows?.Sort, "")
                BuildColumns()
            Finally
                _busy = False
            End Try
            SetFocus(If(RowCount > 0, 0, NoRow))
        End Sub

        ''' <summary>Makes the DataGridView columns for Columns (after a tick-box column in CheckBoxRowSelect mode).</summary>
        Friend Sub BuildColumns()
            Dim ui = Me.Ui
            If ui Is Nothing OrElse GridControl.MainView IsNot Me Then Return
            Dim wasBusy = _busy
            _busy = True
            Try
                ui.DataSource = Nothing
                ui.Columns.Clear()
                _checkColumn = Nothing
                If OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect Then
                    _checkColumn = New DataGridViewCheckBoxColumn With {.Name = "DX$CheckboxSelectorColumn", .HeaderText = "", .Width = 30,
                        .ReadOnly = True, .SortMode = DataGridViewColumnSortMode.NotSortable, .Resizable = DataGridViewTriState.False}
                    ui.Columns.Add(_checkColumn)
                End If
                For Each c In VisibleColumns.Concat(Columns.Where(Function(k) Not k.Visible))
                    Dim field = BoundField(c.FieldName)
                    Dim isBool = field <> "" AndAlso _rows.Table.Columns(field).DataType Is GetType(Boolean)
                    Dim dc As DataGridViewColumn = If(isBool, New DataGridViewCheckBoxColumn(), New DataGridViewTextBoxColumn())
                    dc.Tag = c
                    dc.Name = If(c.Name <> "", c.Name, c.FieldName)
                    dc.DataPropertyName = field
                    dc.SortMode = DataGridViewColumnSortMode.Automatic
                    dc.Width = Math.Max(dc.MinimumWidth, c.Width)
                    c.GridColumnUI = dc
                    ui.Columns.Add(dc)
                Next
                SyncColumns()
                ApplyOptions()
                ui.DataSource = _rows
            Finally
                _busy = wasBusy
            End Try
            SyncCurrentCell()
        End Sub

        ''' <summary>Shows the columns' captions, visibility, order and widths.</summary>
        Friend Sub SyncColumns()
            Dim ui = Me.Ui
            If ui Is Nothing Then Return
            For Each c In Columns
                Dim dc = c.GridColumnUI
                If dc Is Nothing OrElse dc.DataGridView IsNot ui Then Continue For
                dc.HeaderText = c.GetCaption()
                dc.Visible = c.Visible
            Next
            ' Mono's DataGridView puts a column moved by DisplayIndex one place off, so the columns are added in display order.
            Dim shown = ui.Columns.Cast(Of DataGridViewColumn)().Select(Function(d) TryCast(d.Tag, GridColumn)).Where(Function(c) c IsNot Nothing AndAlso c.View Is Me AndAlso c.Visible)
            If Not shown.SequenceEqual(VisibleColumns.Where(Function(c) c.GridColumnUI?.DataGridView Is ui)) Then BuildColumns()
        End Sub

        Private Sub ApplyOptions()
            Dim ui = Me.Ui
            If ui Is Nothing Then Return
            ui.RowHeadersVisible = OptionsView.ShowIndicator
            If _indicatorWidth > 0 Then ui.RowHeadersWidth = Math.Max(4, _indicatorWidth)
            ui.MultiSelect = OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode <> GridMultiSelectMode.CheckBoxRowSelect
            If ColumnPanelRowHeight > 0 Then
                ui.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing
                ui.ColumnHeadersHeight = ColumnPanelRowHeight
            End If
        End Sub

        Private Sub SetFocus(rowHandle As Integer)
            Dim row = RowAt(rowHandle)
            Dim changed = row IsNot _focusedRow
            _focused = rowHandle
            _focusedRow = row
            SyncCurrentCell()
            If changed Then RaiseEvent FocusedRowObjectChanged(Me, New FocusedRowObjectChangedEventArgs())
        End Sub

        ''' <summary>Puts the DataGridView's current cell on the focused row.</summary>
        Friend Sub SyncCurrentCell()
            Dim ui = Me.Ui
            If ui Is Nothing OrElse GridControl.MainView IsNot Me Then Return
            Dim wasBusy = _busy
            _busy = True
            Try
                If _focused >= 0 AndAlso _focused < ui.Rows.Count Then
                    If ui.CurrentCell Is Nothing OrElse ui.CurrentCell.RowIndex <> _focused Then
                        Dim col = ui.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).FirstOrDefault()
                        If col IsNot Nothing Then ui.CurrentCell = ui.Rows(_focused).Cells(col.Index)
                    End If
                ElseIf _focused < 0 AndAlso ui.CurrentCell IsNot Nothing Then
                    ui.CurrentCell = Nothing
                End If
            Catch ex As Exception
            Finally
                _busy = wasBusy
            End Try
        End Sub

        Friend Sub OnCurrentCellChanged()
            If _busy OrElse Ui.CurrentCell Is Nothing Then Return
            ' While a sort is being applied the current cell moves with the rows; OnSorted then puts
            ' focus back on the row it was on.
            If _rows IsNot Nothing AndAlso _rows.Sort <> _sort Then Return
            SetFocus(Ui.CurrentCell.RowIndex)
        End Sub

        ' A sort moves the focused row; focus follows it to its new place.
        Friend Sub OnSorted()
            If _rows Is Nothing Then Return
            _sort = _rows.Sort
            For i = 0 To RowCount - 1
                If RowAt(i) Is _focusedRow Then _focused = i : Exit For
            Next
            SyncCurrentCell()
        End Sub

        Friend Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim dc = Ui.Columns(e.ColumnIndex)
            If dc Is _checkColumn Then
                e.Value = _ticked.Contains(RowAt(e.RowIndex))
                e.FormattingApplied = True
                Return
            End If
            Dim c = TryCast(dc.Tag, GridColumn)
            If c Is Nothing OrElse TypeOf dc Is DataGridViewCheckBoxColumn Then Return
            e.Value = c.DisplayFormat.GetDisplayText(e.Value)
            e.FormattingApplied = True
        End Sub

        ' Before a row is painted its tick box is brought up to date, and CustomDrawRowIndicator is
        ' raised for its header: the DisplayText the handler sets becomes the header cell's value
        ' (Rows(i).HeaderCell.Value), which the DataGridView paints.
        Friend Sub OnRowPrePaint(e As DataGridViewRowPrePaintEventArgs)
            If e.RowIndex < 0 OrElse e.RowIndex >= Ui.Rows.Count Then Return
            If _checkColumn IsNot Nothing Then
                ' The tick cell shows its own Value, so it is kept equal to the row's ticked state.
                Dim tick = Ui.Rows(e.RowIndex).Cells(_checkColumn.Index)
                Dim ticked = _ticked.Contains(RowAt(e.RowIndex))
                If Not Equals(tick.Value, ticked) Then tick.Value = ticked
            End If
            If Not Ui.RowHeadersVisible Then Return
            ' The handler gets the Graphics before the DataGridView paints the row, and PaintParts
            ' is left unchanged, so whatever the handler draws is painted over by the header.
            ' Handled only clears the header text here, whereas in DevExpress it skips the default
            ' indicator painting and keeps the handler's drawing.
            Dim a As New RowIndicatorCustomDrawEventArgs(e.RowIndex, e.Graphics, New Rectangle(e.RowBounds.Left, e.RowBounds.Top, Ui.RowHeadersWidth, e.RowBounds.Height))
            RaiseEvent CustomDrawRowIndicator(Me, a)
            Dim text = If(a.Handled OrElse String.IsNullOrEmpty(a.Info.DisplayText), Nothing, a.Info.DisplayText)
            Dim cell = Ui.Rows(e.RowIndex).HeaderCell
            If Not Equals(cell.Value, text) Then cell.Value = text
            Dim align = DataGridViewContentAlignment.MiddleCenter
            If a.Appearance.TextOptions.HAlignment = HorzAlignment.Near Then align = DataGridViewContentAlignment.MiddleLeft
            If a.Appearance.TextOptions.HAlignment = HorzAlignment.Far Then align = DataGridViewContentAlignment.MiddleRight
            If text IsNot Nothing AndAlso cell.Style.Alignment <> align Then cell.Style.Alignment = align
        End Sub

        ' A click on a tick box ticks or unticks its row.
        Friend Sub OnCellClick(e As DataGridViewCellEventArgs)
            If _checkColumn Is Nothing OrElse e.ColumnIndex <> _checkColumn.Index OrElse e.RowIndex < 0 Then Return
            Dim row = RowAt(e.RowIndex)
            If row Is Nothing Then Return
            If Not _ticked.Remove(row) Then _ticked.Add(row)
            Ui.InvalidateRow(e.RowIndex)
        End Sub

        Friend Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            If Not OptionsBehavior.Editable OrElse OptionsBehavior.ReadOnly OrElse Ui.Columns(e.ColumnIndex) Is _checkColumn Then e.Cancel = True
        End Sub
    End Class
End Namespace
