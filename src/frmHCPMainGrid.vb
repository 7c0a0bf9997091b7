' Shows the tblMHCP records in a filterable grid, from which the user can open, add, delete, sort,
' search for and export them. Both loading and refreshing fill DsHCP.tblMHCP through
' FillByDisplayName, and the grid's rows are then read through bsHCP. ViewRecord passes bsHCP's
' current row to a new frmHCPAdd through the shared HCPDll_Variables fields. Deletion first runs
' the table adapters' deletes and then removes the matching rows from the dataset, while the
' filter labels are recomputed on each bind or list change.
Imports Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms
Imports System.Data
Imports Microsoft.Office.Interop

Public Class frmHCPMainGrid
    ''' <summary>
    ''' Start time of the load, used only to time it for TextBox1 and TextBox2.
    ''' </summary>
    Dim xChecker As Date

    Private Sub frmHCPMainGrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        xChecker = Now()

        Dim errMessage As String = Nothing
        Try

            TblMHCPTableAdapter1.FillByDisplayName(DsHCP.tblMHCP)

            ' The tag must be set before the form is shown for this check to see it; "ViewOnly"
            ' turns off the add and maintenance entries.
            If Me.Tag = "ViewOnly" Then
                MaintenanceToolStripMenuItem.Enabled = False
                ts_AddNew.Enabled = False
                ts_Maintenance.Enabled = False
            End If

        Catch ex As ConstraintException
            ' Only constraint failures from the fill are caught here; any other exception leaves
            ' the handler.
            MsgBox(ex.ToString & errMessage)
        End Try

        ' DateDiff counts second boundaries crossed, so a 0.3 s load that crosses a whole second
        ' shows 1.
        TextBox1.Text = DateDiff(DateInterval.Second, xChecker, Now())
        TextBox2.Text = DateDiff(DateInterval.Second, xChecker, Now())

        Me.Location = New System.Drawing.Point(0, 0)
    End Sub

    ''' <summary>
    ''' Runs again after every change of the grid's list (a filter, a delete, a refresh), so the status
    ''' labels follow the current filter; Mono's grid raises DataBindingComplete on none of them.
    ''' </summary>
    Private Sub dataGridView1_DataBindingComplete(ByVal sender As Object, ByVal e As EventArgs) Handles DataGridView1.DataBindingComplete, bsHCP.ListChanged
        Dim filterStatus As String = DataGridViewAutoFilter.DataGridViewAutoFilterColumnHeaderCell.GetFilterStatus(DataGridView1)
        ' A null or empty status means no column filter is active, so both labels are hidden.
        If (String.IsNullOrEmpty(filterStatus)) Then
            ShowAllLabel.Visible = False
            FilterStatusLabel.Visible = False
        Else
            ShowAllLabel.Visible = True
            FilterStatusLabel.Visible = True
            FilterStatusLabel.Text = filterStatus
        End If
    End Sub

    Private Sub showAllLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ShowAllLabel.Click
        DataGridViewAutoFilter.DataGridViewAutoFilterColumnHeaderCell.RemoveFilter(DataGridView1)
    End Sub

    Private Sub ts_Excell_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ts_Excell.Click
        ExportTo()
    End Sub
    Private Sub ExportTo()
        Dim iRowCount, iColCount, r, c As Integer
        ' Each export starts its own visible Excel instance through COM interop.
        Dim oExcel As New Excel.Application
        Dim oBook As Excel.Workbook
        Dim oSheet As Excel.Worksheet
        oExcel.Visible = True
        'get a reference to the first sheet of the new workbook
        oBook = oExcel.Workbooks.Add
        oSheet = oBook.ActiveSheet()
        'Add table headers going cell by cell
        For c = 0 To DataGridView1.Columns.Count - 1
            ' Excel cells are 1-based and row 1 holds the headers, so grid cell (column 0, row 0)
            ' lands in Cells(2, 1).
            oSheet.Cells(1, c + 1).Value = DataGridView1.Columns(c).HeaderText
            oSheet.Cells(1, c + 1).font.bold = True
        Next

        iRowCount = DataGridView1.Rows.Count

        ' r runs one past the last row; the check below keeps that pass from writing anything.
        For r = 0 To DataGridView1.Rows.Count
            For c = 0 To (DataGridView1.Columns.Count - 1)
                If r < iRowCount Then
                    oSheet.Cells(r + 2, c + 1).value = DataGridView1.Item(c, r).Value.ToString
                End If
            Next
        Next

        oExcel.Visible = True
        ' Hands the instance to the user, so Excel stays open after this method's references go
        ' out of scope.
        oExcel.UserControl = True
    End Sub

    Private Sub ts_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_AddNew.Click
        Dim x As New frmHCPAdd
        x.Show()

    End Sub

    Private Sub ViewRecord(ByVal sender As Object)

        ' Needs a current row in bsHCP; its id and FK_AddressID are the values put into the shared
        ' fields.
        Dim rowView As DataRowView = bsHCP.Current
        DsHCP.EnforceConstraints = False
        Dim currentRow As dsHCP.tblMHCPRow = rowView.Row

        ' Set before the new form is created and shown, so anything it reads from these shared
        ' fields sees this row.
        HCPDll_Variables.xHCPID = currentRow.id
        HCPDll_Variables.xHCPAddressID = currentRow.FK_AddressID
        Dim x As New frmHCPAdd
        x.Text = "View HCP"
        x.Show()

    End Sub


    Private Sub cmView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmView.Click
        ViewRecord("ViewDetails")
    End Sub

    Private Sub ts_View_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ViewRecord("ViewDetails")
    End Sub

    Private Sub RefreshGrid()
        ' Commits any pending edit on the lstViewHCP binding before reloading.
        Me.BindingContext(LstViewHCPBindingSource.DataSource, "lstViewHCP").EndCurrentEdit()
        ' A cell left open for editing would keep the grid from showing the reloaded rows.
        DataGridView1.EndEdit()
        ' Constraints stay off from here on, so the refill is not checked against the dataset's
        ' constraints.
        DsHCP.EnforceConstraints = False
        TblMHCPTableAdapter1.FillByDisplayName(DsHCP.tblMHCP)
        DataGridView1.Refresh()
        DataGridView1.Parent.Refresh()
    End Sub

    Private Sub ts_Quit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ts_Quit.Click
        Me.Close()
    End Sub


    Private Sub ts_ViewOld_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_ViewOld.Click
        ViewRecord("ViewDetails")
    End Sub


    Private Sub ts_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Refresh.Click
        RefreshGrid()
    End Sub

    Private Sub cmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmDelete.Click
        DeleteMultipleRows()

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        Dim keyStr As String
        keyStr = e.KeyValue.ToString

        Select Case e.KeyCode
            Case Keys.Delete
                ' Same confirmed delete as the Delete button.
                DeleteMultipleRows()
            Case Keys.Escape
                ' Escape drops any uncommitted edit on the lstViewHCP binding.
                LstViewHCPBindingSource.CancelEdit()
        End Select
    End Sub


    Private Sub DeleteMultipleRows()
        Dim XRemovedPracsCount As Integer
        Dim xSelectedRow As DataGridViewRow
        Dim xDeletedPracID As Integer
        Dim xDeletedAddressID As Integer
        Dim xAnswer As MsgBoxResult
        ' One prompt covers every selected row.
        xAnswer = MsgBox("Are you sure you want to delete the selected record?", MsgBoxStyle.OkCancel, "Delete Record")

        If xAnswer = MsgBoxResult.Ok Then
            ' First pass deletes each selected row's record in the database, using the id in the
            ' first cell and its address by FK_AddressID.
            For Each xSelectedRow In DataGridView1.SelectedRows
                XRemovedPracsCount = DataGridView1.SelectedRows.Count
                DataGridView1.Rows(xSelectedRow.Index).Selected = True
                xDeletedPracID = DataGridView1.Rows(xSelectedRow.Index).Cells(0).Value
                xDeletedAddressID = DataGridView1.Rows(xSelectedRow.Index).Cells("FK_AddressID").Value
                TblMHCPTableAdapter1.Delete(xDeletedPracID)
                TblAddressTableAdapter1.Delete(xDeletedAddressID)
            Next
            ' Take the selected rows' data rows first, because each removal can rebuild the grid's
            ' rows and selection (Mono's grid does), so SelectedRows would miss rows or run past the end.
            For Each xRow As DataRow In DataGridView1.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) CType(r.DataBoundItem, DataRowView).Row).ToList()
                ' This only removes the rows from DsHCP.tblMHCP, because their database rows were
                ' already deleted in the first pass.
                xRow.Delete()
            Next
        Else
            ' Cancel leaves the data untouched and only drops a pending binding edit.
            LstViewHCPBindingSource.CancelEdit()
        End If
    End Sub

    Private Sub ts_sort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_sort.Click
        ' Sort by the practice name the DisplayName column shows, then the group practice no.
        bsHCP.Sort = "tPracticeName, nGrpPracNo"

    End Sub

    Private Sub TextBox3_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox3.Validated
        ' Find returns the index of the first row whose nPracNo equals the typed text, or -1 when
        ' none does.
        Dim rowIndex As Integer = bsHCP.Find("nPracNo", TextBox3.Text)
        If rowIndex > -1 Then
            ' Select the row and make scroll bar at the top
            DataGridView1.FirstDisplayedScrollingRowIndex = Math.Max(0, rowIndex - 5)
            DataGridView1.Rows(rowIndex).Selected = True
            ' Moving the current cell moves bsHCP's current row, which ViewRecord then opens; the
            ' bsHCP index is used directly as the grid row index, so both must list rows in the
            ' same order.
            DataGridView1.CurrentCell = DataGridView1.Item(1, rowIndex)
            Label2.Text = "Right click to view details"
            ViewRecord("ViewDetails")
        Else
            Label2.Text = "The practice was not found"
            ' Find only sees the rows that the current filter leaves in the list, hence the
            ' warning when a filter is on.
            Dim filterStatus As String = DataGridViewAutoFilter.DataGridViewAutoFilterColumnHeaderCell.GetFilterStatus(DataGridView1)
            If Not String.IsNullOrEmpty(filterStatus) Then
                MsgBox("You have a filter on that might preclude you from finding the practice")
            End If


        End If
    End Sub

End Class
