''' <summary>The grid's jobs, through frmHCPMainGrid as the example shows it.</summary>
<Collection("HCPdll")>
Public Class MainGridTests
    Inherits UiTests

    Private Shared Function ShowGrid(Optional ByVal tag As String = Nothing) As HCPdll.frmHCPMainGrid
        Dim grid As New HCPdll.frmHCPMainGrid
        grid.Tag = tag
        grid.Show()
        Return grid
    End Function

    <Fact>
    Public Sub ListsOneRowPerPractitioner()
        ' Practitioners are written before Ui.Run so that the grid's load finds them.
        Database.AddPractitioner("1000001", "Naidoo")
        Database.AddPractitioner("1000002", "Smith", "Smith Practice")
        Ui.Run(Sub()
                   Dim grid = ShowGrid()
                   Dim view = Ui.Field(Of DataGridView)(grid, "DataGridView1")
                   ' Two practitioners give exactly two rows, so the grid shows no extra new-row
                   ' line. The order is not checked here: the values are sorted before the
                   ' comparison.
                   Assert.Equal(2, view.Rows.Count)
                   Assert.Equal({"1000001", "1000002"}, view.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("nPracNo").Value)).OrderBy(Function(s) s))
               End Sub)
    End Sub

    ''' <summary>
    ''' PracNos keeps the grid's display order, so callers can check sorting and filtering.
    ''' </summary>
    Private Shared Function PracNos(ByVal view As DataGridView) As String()
        Return view.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("nPracNo").Value)).ToArray()
    End Function

    <Fact>
    Public Sub SortsByShownNameThenGroupPracticeNo()
        ' Two practitioners share "Alpha Practice", so their group numbers decide their order.
        ' 2000001 puts 1000003 before 1000002, and "Zulu Practice" comes last.
        Database.AddPractitioner("1000001", "Naidoo", "Zulu Practice")
        Database.AddPractitioner("1000002", "Smith", "Alpha Practice", "2000002")
        Database.AddPractitioner("1000003", "Jones", "Alpha Practice", "2000001")
        Ui.Run(Sub()
                   Dim grid = ShowGrid()
                   Ui.Field(Of ToolStripMenuItem)(grid, "ts_sort").PerformClick()
                   Assert.Equal({"1000003", "1000002", "1000001"}, PracNos(Ui.Field(Of DataGridView)(grid, "DataGridView1")))
               End Sub)
    End Sub

    <Fact>
    Public Sub RefreshShowsPractitionerAddedMeanwhile()
        Database.AddPractitioner("1000001", "Naidoo")
        Ui.Run(Sub()
                   Dim grid = ShowGrid()
                   Dim view = Ui.Field(Of DataGridView)(grid, "DataGridView1")
                   ' This practitioner is added after the grid has loaded, so only the refresh
                   ' below can show it.
                   Database.AddPractitioner("1000002", "Smith")
                   view.CurrentCell = view.Rows(0).Cells("TSurnameDataGridViewTextBoxColumn")
                   ' A cell is left in edit mode, so the refresh has to work while an edit is
                   ' open.
                   Assert.True(view.BeginEdit(True))
                   Ui.Field(Of ToolStripMenuItem)(grid, "ts_Refresh").PerformClick()
                   Assert.Equal({"1000001", "1000002"}, PracNos(view).OrderBy(Function(s) s))
               End Sub)
    End Sub

    ''' <summary>Clicks a filter column's header button, as a user would, and picks an item of its list.</summary>
    Private Shared Sub ChooseFilter(ByVal view As DataGridView, ByVal column As String, ByVal item As String)
        ' Row index -1 gives the header cell's rectangle. The click goes 10 pixels in from its
        ' right edge, halfway down. For a header from x 100 to 200 and y 0 to 20, the click lands
        ' at (190, 10).
        Dim header As Drawing.Rectangle = view.GetCellDisplayRectangle(view.Columns(column).Index, -1, False)
        ' No real mouse input reaches the grid, so OnMouseDown is called directly through
        ' reflection.
        GetType(DataGridView).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(view, {New MouseEventArgs(MouseButtons.Left, 1, header.Right - 10, header.Top + header.Height \ 2, 0)})
        ' The header click must have put exactly one ListBox among the grid's child controls;
        ' Single fails otherwise.
        Dim list As ListBox = view.Controls.OfType(Of ListBox)().Single()
        ' The item is chosen by its text, and OnClick then applies it as a user's click would.
        list.SelectedIndex = list.Items.IndexOf(item)
        GetType(ListBox).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub FiltersByHeaderDropDownsAndShowsAll()
        Database.AddPractitioner("1000001", "Smith")
        Database.AddPractitioner("1000002", "Smith")
        Database.AddPractitioner("1000003", "Naidoo")
        Ui.Run(Sub()
                   Dim grid = ShowGrid()
                   Dim view = Ui.Field(Of DataGridView)(grid, "DataGridView1")
                   Dim showAll = Ui.Field(Of ToolStripStatusLabel)(grid, "ShowAllLabel")
                   Dim status = Ui.Field(Of ToolStripStatusLabel)(grid, "FilterStatusLabel")
                   ' Before any filter is chosen, both status labels are hidden.
                   Assert.False(status.Visible OrElse showAll.Visible)
                   ChooseFilter(view, "TSurnameDataGridViewTextBoxColumn", "Smith")
                   ' Filters combine: the surname filter leaves two rows, and this practice number
                   ' narrows them to one.
                   ChooseFilter(view, "nPracNo", "1000002")
                   Assert.Equal({"1000002"}, PracNos(view))
                   ' The status shows rows shown over rows loaded, here 1 of 3.
                   Assert.Equal("Filtered: 1 of 3 records", status.Text)
                   Assert.True(status.Visible AndAlso showAll.Visible)
                   Assert.Equal("Show All", showAll.Text)
                   ' Show All removes both filters and hides both labels again.
                   showAll.PerformClick()
                   Assert.Equal(3, view.Rows.Count)
                   Assert.False(status.Visible OrElse showAll.Visible)
               End Sub)
    End Sub

    ''' <summary>Sends a key to a control the way the message loop does.</summary>
    Private Shared Sub PressKey(ByVal target As Control, ByVal key As Keys)
        ' &H100 is WM_KEYDOWN, with the key code carried in wParam.
        Dim m As Message = Message.Create(target.Handle, &H100, New IntPtr(key), IntPtr.Zero)
        ' PreProcessMessage gives the control's key handling the first chance. The message goes on
        ' to WndProc only if it was not consumed, as in the message loop.
        If Not target.PreProcessMessage(m) Then
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {m})
        End If
    End Sub

    <Fact>
    Public Sub DeletesSelectedPractitionersOnOkOnly()
        Database.AddPractitioner("1000001", "Naidoo")
        Database.AddPractitioner("1000002", "Smith")
        Database.AddPractitioner("1000003", "Jones")
        Ui.Run(Sub()
                   Dim grid = ShowGrid()
                   Dim view = Ui.Field(Of DataGridView)(grid, "DataGridView1")
                   view.Rows(0).Selected = True
                   view.Rows(2).Selected = True
                   Ui.Answers.Enqueue(DialogResult.Cancel)
                   PressKey(view, Keys.Delete)
                   ' After Cancel, every row is still in the grid and every address is still in
                   ' the database.
                   Assert.Equal({"1000001", "1000002", "1000003"}, PracNos(view))
                   Assert.Equal(3, Database.Query("SELECT id FROM tblAddress").Rows.Count)
                   ' cmDelete acts on the same two rows that are still selected.
                   Ui.Field(Of ToolStripMenuItem)(grid, "cmDelete").PerformClick()
                   Assert.Equal({"1000002"}, PracNos(view))
               End Sub)
        Assert.Equal("1000002", Database.Query("SELECT nPracNo FROM tblMHCP").Rows.Cast(Of DataRow).Single()(0))
        ' One address remains, so deleting a practitioner also deletes its address row.
        Assert.Equal(1, Database.Query("SELECT id FROM tblAddress").Rows.Count)
        ' Two messages were shown: one confirmation for the key press and one for the menu item.
        Assert.Equal(2, Ui.Messages.Count)
    End Sub

    <Fact>
    Public Sub FilterStatusFollowsDeleteAndRefresh()
        Database.AddPractitioner("1000001", "Smith")
        Database.AddPractitioner("1000002", "Smith")
        Database.AddPractitioner("1000003", "Naidoo")
        Ui.Run(Sub()
                   Dim grid = ShowGrid()
                   Dim view = Ui.Field(Of DataGridView)(grid, "DataGridView1")
                   Dim status = Ui.Field(Of ToolStripStatusLabel)(grid, "FilterStatusLabel")
                   ChooseFilter(view, "TSurnameDataGridViewTextBoxColumn", "Smith")
                   view.ClearSelection()
                   view.Rows(0).Selected = True
                   Ui.Field(Of ToolStripMenuItem)(grid, "cmDelete").PerformClick()
                   ' With the surname filter on, deleting one of its two rows gives 1 of 2, so the
                   ' total also drops after a delete.
                   Assert.Equal("Filtered: 1 of 2 records", status.Text)
                   Database.AddPractitioner("1000004", "Smith")
                   Ui.Field(Of ToolStripMenuItem)(grid, "ts_Refresh").PerformClick()
                   ' The filter survives the refresh, and the practitioner added meanwhile is
                   ' counted in both numbers.
                   Assert.Equal("Filtered: 2 of 3 records", status.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ViewOnlyDisablesMaintenance()
        Ui.Run(Sub()
                   ' The items must be disabled for "ViewOnly" and enabled when there is no tag.
                   For Each tag As String In {"ViewOnly", Nothing}
                       Dim grid = ShowGrid(tag)
                       For Each item In {"MaintenanceToolStripMenuItem", "ts_AddNew", "ts_Maintenance"}
                           Assert.Equal(tag Is Nothing, Ui.Field(Of ToolStripMenuItem)(grid, item).Enabled)
                       Next
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub GoesToTypedPracticeNo()
        Database.AddPractitioner("1000001", "Naidoo")
        Dim id = Database.AddPractitioner("1000002", "Smith")
        Ui.Run(Sub()
                   Dim grid = ShowGrid()
                   Dim view = Ui.Field(Of DataGridView)(grid, "DataGridView1")
                   Dim box = Ui.Field(Of TextBox)(grid, "TextBox3")
                   box.Text = "9999999"
                   Ui.Leave(box, view)
                   Assert.Equal("The practice was not found", Ui.Field(Of Label)(grid, "Label2").Text)
                   Assert.Empty(Ui.Messages)
                   ChooseFilter(view, "TSurnameDataGridViewTextBoxColumn", "Naidoo")
                   box.Text = "1000002"
                   ' The filter hides the target row, so leaving the box gives a warning message
                   ' instead of moving to it.
                   Ui.Leave(box, view)
                   Assert.Equal("You have a filter on that might preclude you from finding the practice", Ui.Messages.Single())
                   Ui.Field(Of ToolStripStatusLabel)(grid, "ShowAllLabel").PerformClick()
                   ' After Show All, leaving the box again selects the row. It also opens
                   ' frmHCPAdd titled "View HCP" on that practitioner's id.
                   Ui.Leave(box, view)
                   Assert.Equal("1000002", view.SelectedRows.Cast(Of DataGridViewRow).Single().Cells("nPracNo").Value)
                   Dim add = Ui.OpenForm(Of HCPdll.frmHCPAdd)()
                   Assert.Equal("View HCP", add.Text)
                   Assert.Equal(id, Ui.Field(Of HCPdll.dsHCP)(add, "DsHCP1").tblMHCP.Single().id)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExportsHeadersAndRowsToExcel()
        Database.AddPractitioner("1000001", "Naidoo")
        Database.AddPractitioner("1000002", "Smith", "Smith Practice")
        Dim written As New IO.StringWriter()
        Dim console As IO.TextWriter = System.Console.Out
        Dim expected As New List(Of String)
        System.Console.SetOut(written)
        Try
            Ui.Run(Sub()
                       Dim grid = ShowGrid()
                       Dim view = Ui.Field(Of DataGridView)(grid, "DataGridView1")
                       ' The expected lines are the header texts and then each row's cell values,
                       ' in grid order and joined by commas.
                       expected.Add(String.Join(",", view.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText)))
                       For Each row As DataGridViewRow In view.Rows
                           expected.Add(String.Join(",", row.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value))))
                       Next
                       Ui.Field(Of ToolStripMenuItem)(grid, "ts_Excell").PerformClick()
                   End Sub)
        Finally
            ' Console output is restored in Finally, so later tests write to the real console even
            ' if this one fails.
            System.Console.SetOut(console)
        End Try
        Assert.Equal(expected, IO.File.ReadAllLines(written.ToString().Trim()))
        ' The second data line must carry the practice name, so practice names are written into
        ' the export.
        Assert.Contains("Smith Practice", expected(2))
    End Sub

    <Fact>
    Public Sub QuitClosesEitherForm()
        Ui.Run(Sub()
                   Dim grid = ShowGrid()
                   Ui.Field(Of ToolStripMenuItem)(grid, "ts_AddNew").PerformClick()
                   Dim add = Ui.OpenForm(Of HCPdll.frmHCPAdd)()
                   Ui.Field(Of ToolStripMenuItem)(add, "ts_Quit").PerformClick()
                   ' Quit closes the form, and a form shown without being modal is disposed when
                   ' closed.
                   Assert.True(add.IsDisposed)
                   Ui.Field(Of ToolStripMenuItem)(grid, "ts_Quit").PerformClick()
                   Assert.True(grid.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub GoToAndDeleteFollowSortedFilteredGrid()
        Dim naidoo = Database.AddPractitioner("1000001", "Naidoo", "Zulu Practice")
        Database.AddPractitioner("1000002", "Smith", "Beta Practice")
        Database.AddPractitioner("1000003", "Smith", "Alpha Practice")
        Database.AddPractitioner("1000004", "Smith", "Gamma Practice")
        Ui.Run(Sub()
                   Dim grid = ShowGrid()
                   Dim view = Ui.Field(Of DataGridView)(grid, "DataGridView1")
                   Ui.Field(Of ToolStripMenuItem)(grid, "ts_sort").PerformClick()
                   ChooseFilter(view, "TSurnameDataGridViewTextBoxColumn", "Smith")
                   ' The filter keeps the sort: Alpha, Beta and Gamma give 1000003, 1000002 and
                   ' 1000004.
                   Assert.Equal({"1000003", "1000002", "1000004"}, PracNos(view))
                   view.ClearSelection()
                   view.Rows(0).Selected = True
                   view.Rows(2).Selected = True
                   ' Deleting the first and third displayed rows removes 1000003 and 1000004, so
                   ' the delete follows the sorted and filtered positions. No answer is queued, so
                   ' the confirmation gets OK.
                   PressKey(view, Keys.Delete)
                   Assert.Equal({"1000002"}, PracNos(view))
                   Ui.Field(Of ToolStripStatusLabel)(grid, "ShowAllLabel").PerformClick()
                   Dim box = Ui.Field(Of TextBox)(grid, "TextBox3")
                   box.Text = "1000001"
                   Ui.Leave(box, view)
                   ' Go-to must find 1000001 after Show All and open it by its own id, not by a
                   ' stale grid position.
                   Assert.Equal(naidoo, Ui.Field(Of HCPdll.dsHCP)(Ui.OpenForm(Of HCPdll.frmHCPAdd)(), "DsHCP1").tblMHCP.Single().id)
               End Sub)
        Assert.Equal({"1000001", "1000002"}, Database.Query("SELECT nPracNo FROM tblMHCP ORDER BY nPracNo").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        ' Two practitioners and two addresses remain, one address for each.
        Assert.Equal(2, Database.Query("SELECT id FROM tblAddress").Rows.Count)
    End Sub
End Class
