' A stand-in for the DataGridViewAutoFilter library, for HCPdll's development and tests: a grid
' column whose header has a drop-down button listing the column's distinct values; picking one
' filters the grid's BindingSource (filters of several columns are combined with AND).

''' <summary>A text box column whose header cell is a DataGridViewAutoFilterColumnHeaderCell.</summary>
Public Class DataGridViewAutoFilterTextBoxColumn
    Inherits DataGridViewTextBoxColumn

    Public Sub New()
        HeaderCell = New DataGridViewAutoFilterColumnHeaderCell()
    End Sub
End Class

''' <summary>
''' A column header with a drop-down button. Clicking the button opens a ListBox (a child control of
''' the grid, just under the header) holding "(All)" and the column's distinct values; a click or
''' Enter on an item filters, Escape or leaving the list closes it. Elsewhere the header sorts as usual.
''' </summary>
Public Class DataGridViewAutoFilterColumnHeaderCell
    Inherits DataGridViewColumnHeaderCell

    Private Const ButtonWidth As Integer = 16
    Private _part As String                          ' this column's part of the filter, or Nothing
    Private _value As Object                         ' the value filtered on, while _part is set
    Private ReadOnly _values As New List(Of Object)  ' the values behind the open list's items
    Private _list As ListBox                         ' the open drop-down list, or Nothing
    Private _grid As DataGridView                    ' the grid whose mouse events are watched
    Private _sortMode As DataGridViewColumnSortMode? ' the sort mode to restore when the list closes

    Public Sub New()
        Style.Padding = New Padding(0, 0, ButtonWidth + 2, 0)
    End Sub

    ''' <summary>"" when the grid's BindingSource has no filter, else "Filtered: shown of all records".</summary>
    Public Shared Function GetFilterStatus(dataGridView As DataGridView) As String
        Dim bs = TryCast(dataGridView.DataSource, BindingSource)
        If bs Is Nothing OrElse String.IsNullOrEmpty(bs.Filter) Then Return ""
        Dim view = TryCast(bs.List, DataView)
        Dim total = If(view Is Nothing, bs.Count, New DataView(view.Table, "", "", view.RowStateFilter).Count)
        Return String.Format("Filtered: {0} of {1} records", bs.Count, total)
    End Function

    ''' <summary>Drops every column's filter, so that all rows show again.</summary>
    Public Shared Sub RemoveFilter(dataGridView As DataGridView)
        For Each cell In Cells(dataGridView)
            cell.CloseList()
            cell._part = Nothing
        Next
        Dim bs = TryCast(dataGridView.DataSource, BindingSource)
        If bs IsNot Nothing Then SetFilter(dataGridView, bs, "") Else dataGridView.Invalidate()
    End Sub

    Private Shared Iterator Function Cells(grid As DataGridView) As IEnumerable(Of DataGridViewAutoFilterColumnHeaderCell)
        For Each column As DataGridViewColumn In grid.Columns
            Dim cell = TryCast(column.HeaderCell, DataGridViewAutoFilterColumnHeaderCell)
            If cell IsNot Nothing Then Yield cell
        Next
    End Function

    ''' <summary>The parts of all columns but one (or all), joined with AND.</summary>
    Private Shared Function Combined(grid As DataGridView, except As DataGridViewAutoFilterColumnHeaderCell) As String
        Return String.Join(" AND ", From c In Cells(grid) Where c IsNot except AndAlso c._part IsNot Nothing Select "(" & c._part & ")")
    End Function

    Private Shared Function SourceView(grid As DataGridView) As DataView
        Dim bs = TryCast(grid.DataSource, BindingSource)
        Return If(bs Is Nothing, Nothing, TryCast(bs.List, DataView))
    End Function

    ''' <summary>The filter expression that keeps the rows whose column holds value.</summary>
    Private Shared Function Condition(column As String, value As Object) As String
        column = "[" & column.Replace("\", "\\").Replace("]", "\]") & "]"
        If IsDBNull(value) Then Return column & " IS NULL"
        Dim inv = Globalization.CultureInfo.InvariantCulture, text As String
        Select Case Type.GetTypeCode(value.GetType())
            Case TypeCode.DateTime : text = "#" & CDate(value).ToString("MM/dd/yyyy HH:mm:ss.fffffff", inv) & "#"
            Case TypeCode.Double, TypeCode.Single : text = CDbl(value).ToString("R", inv)
            Case TypeCode.Boolean : text = value.ToString()
            Case TypeCode.String, TypeCode.Char, TypeCode.Object : text = "'" & Convert.ToString(value, inv).Replace("'", "''") & "'"
            Case Else : text = Convert.ToString(value, inv)
        End Select
        If TypeOf value Is Guid Then text = "CONVERT(" & text & ", 'System.Guid')"
        Return column & " = " & text
    End Function

    ''' <summary>The drop-down button's place in a header cell of the given bounds.</summary>
    Private Shared Function ButtonBounds(cell As Rectangle) As Rectangle
        Dim h = Math.Max(0, Math.Min(cell.Height - 4, 18))
        Return New Rectangle(cell.Right - ButtonWidth - 2, cell.Top + (cell.Height - h) \ 2, ButtonWidth, h)
    End Function

    Protected Overrides Sub Paint(graphics As Graphics, clipBounds As Rectangle, cellBounds As Rectangle, rowIndex As Integer,
                                  cellState As DataGridViewElementStates, value As Object, formattedValue As Object,
                                  errorText As String, cellStyle As DataGridViewCellStyle,
                                  advancedBorderStyle As DataGridViewAdvancedBorderStyle, paintParts As DataGridViewPaintParts)
        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts)
        If (paintParts And DataGridViewPaintParts.ContentBackground) <> 0 AndAlso cellBounds.Width > ButtonWidth + 4 Then
            ' A filtered column's button shows pressed.
            Dim button = ButtonBounds(cellBounds)
            graphics.FillRectangle(SystemBrushes.Control, button)
            ControlPaint.DrawComboButton(graphics, button, If(_part Is Nothing, ButtonState.Normal, ButtonState.Pushed))
        End If
    End Sub

    ' The grid may not pass its header's mouse events to the cell (Mono's does not), so the cell also
    ' listens to the grid's MouseDown and ColumnHeaderMouseClick; opening an open list does nothing.
    Protected Overrides Sub OnDataGridViewChanged()
        MyBase.OnDataGridViewChanged()
        If _grid IsNot Nothing Then
            RemoveHandler _grid.MouseDown, AddressOf GridMouseDown
            RemoveHandler _grid.ColumnHeaderMouseClick, AddressOf GridHeaderClick
        End If
        _grid = DataGridView
        If _grid IsNot Nothing Then
            AddHandler _grid.MouseDown, AddressOf GridMouseDown
            AddHandler _grid.ColumnHeaderMouseClick, AddressOf GridHeaderClick
        End If
    End Sub

    Private Sub GridMouseDown(sender As Object, e As MouseEventArgs)
        Dim hit = _grid.HitTest(e.X, e.Y)
        If hit.Type <> DataGridViewHitTestType.ColumnHeader OrElse hit.ColumnIndex < 0 OrElse _grid.Columns(hit.ColumnIndex).HeaderCell IsNot Me Then Return
        Dim header = _grid.GetCellDisplayRectangle(hit.ColumnIndex, -1, False)
        If OnButton(New DataGridViewCellMouseEventArgs(hit.ColumnIndex, -1, e.X - header.X, e.Y - header.Y, e)) Then ShowList()
    End Sub

    Private Sub GridHeaderClick(sender As Object, e As DataGridViewCellMouseEventArgs)
        If e.ColumnIndex >= 0 AndAlso _grid.Columns(e.ColumnIndex).HeaderCell Is Me AndAlso OnButton(e) Then ShowList()
    End Sub

    ''' <summary>Whether a left-button event (at cell coordinates) falls on the drop-down button.</summary>
    Private Function OnButton(e As DataGridViewCellMouseEventArgs) As Boolean
        Return e.Button = MouseButtons.Left AndAlso DataGridView IsNot Nothing AndAlso OwningColumn IsNot Nothing AndAlso
            ButtonBounds(New Rectangle(0, 0, OwningColumn.Width, DataGridView.ColumnHeadersHeight)).Contains(e.X, e.Y)
    End Function

    Protected Overrides Sub OnMouseDown(e As DataGridViewCellMouseEventArgs)
        If OnButton(e) Then ShowList() Else MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseClick(e As DataGridViewCellMouseEventArgs)
        If OnButton(e) Then ShowList() Else MyBase.OnMouseClick(e)
    End Sub

    ''' <summary>Opens the list of "(All)" and the values left by the other columns' filters.</summary>
    Private Sub ShowList()
        Dim grid = DataGridView, view = SourceView(grid), name = OwningColumn.DataPropertyName
        If _list IsNot Nothing OrElse view Is Nothing OrElse Not view.Table.Columns.Contains(name) Then Return
        ' A click on the button must not sort the column too.
        If OwningColumn.SortMode = DataGridViewColumnSortMode.Automatic Then
            _sortMode = OwningColumn.SortMode
            OwningColumn.SortMode = DataGridViewColumnSortMode.Programmatic
        End If
        Dim rows As New DataView(view.Table, Combined(grid, Me), "", view.RowStateFilter)
        Dim distinct = rows.ToTable(True, name)
        Dim list As New DropDownList With {.IntegralHeight = False, .Font = grid.Font, .BackColor = SystemColors.Window}
        _values.Clear()
        _values.Add(Nothing)
        list.Items.Add("(All)")
        distinct.Columns(0).ColumnName = "v"
        For Each row As DataRowView In New DataView(distinct, "", "v", DataViewRowState.CurrentRows)
            _values.Add(row(0))
            list.Items.Add(If(IsDBNull(row(0)), "(Blanks)", row(0).ToString()))
        Next
        list.SelectedIndex = If(_part Is Nothing, 0, Math.Max(0, _values.FindIndex(Function(v) Equals(v, _value))))
        Dim width = 0
        For Each item As String In list.Items
            width = Math.Max(width, TextRenderer.MeasureText(item, list.Font).Width)
        Next
        Dim header = grid.GetCellDisplayRectangle(ColumnIndex, -1, False)
        width = Math.Min(Math.Max(header.Width, width + SystemInformation.VerticalScrollBarWidth + 8), grid.ClientSize.Width)
        Dim height = Math.Min(list.ItemHeight * list.Items.Count + 6, Math.Max(list.ItemHeight + 6, grid.ClientSize.Height - header.Bottom))
        list.Bounds = New Rectangle(Math.Max(0, Math.Min(header.Left, grid.ClientSize.Width - width)), header.Bottom, width, height)
        AddHandler list.Click, Sub() Commit()
        AddHandler list.KeyDown, Sub(s, k)
                                     If k.KeyCode = Keys.Enter Then Commit()
                                     If k.KeyCode = Keys.Escape Then CloseList()
                                 End Sub
        AddHandler list.LostFocus, Sub() CloseList()
        _list = list
        grid.Controls.Add(list)
        list.BringToFront()
        list.Focus()
    End Sub

    Private Sub CloseList()
        Dim list = _list
        If list Is Nothing Then Return
        _list = Nothing
        If _sortMode.HasValue AndAlso OwningColumn IsNot Nothing Then OwningColumn.SortMode = _sortMode.Value
        _sortMode = Nothing
        If list.Parent IsNot Nothing Then list.Parent.Controls.Remove(list)
        list.Dispose()
    End Sub

    ''' <summary>Filters on the list's selected item ("(All)" drops this column's filter).</summary>
    Private Sub Commit()
        Dim index = If(_list Is Nothing, -1, _list.SelectedIndex)
        Dim grid = DataGridView
        CloseList()
        If index < 0 OrElse grid Is Nothing Then Return
        Dim bs = TryCast(grid.DataSource, BindingSource)
        If bs Is Nothing Then Return
        ' A filter removed behind the columns' backs leaves no parts behind.
        If String.IsNullOrEmpty(bs.Filter) Then
            For Each cell In Cells(grid)
                cell._part = Nothing
            Next
        End If
        _value = _values(index)
        _part = If(index = 0, Nothing, Condition(OwningColumn.DataPropertyName, _value))
        SetFilter(grid, bs, Combined(grid, Nothing))
        grid.Focus()
    End Sub

    ''' <summary>
    ''' Sets (or, when "", removes) the BindingSource's filter. The grid should then raise
    ''' DataBindingComplete, which callers use to show the filter status; Mono's grid does not do it
    ''' on a list reset, so then it is raised here.
    ''' </summary>
    Private Shared Sub SetFilter(grid As DataGridView, bs As BindingSource, filter As String)
        Dim raised = False
        Dim handler As DataGridViewBindingCompleteEventHandler = Sub() raised = True
        AddHandler grid.DataBindingComplete, handler
        If String.IsNullOrEmpty(filter) Then bs.RemoveFilter() Else bs.Filter = filter
        RemoveHandler grid.DataBindingComplete, handler
        If Not raised Then
            GetType(DataGridView).GetMethod("OnDataBindingComplete", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                Invoke(grid, {New DataGridViewBindingCompleteEventArgs(ComponentModel.ListChangedType.Reset)})
        End If
        grid.Invalidate()
    End Sub

    ''' <summary>The drop-down list: Enter and Escape reach its KeyDown instead of moving the grid.</summary>
    Private Class DropDownList
        Inherits ListBox

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            Return keyData = Keys.Enter OrElse keyData = Keys.Escape OrElse MyBase.IsInputKey(keyData)
        End Function
    End Class
End Class
