''' <summary>The grid's jobs, through frmHCPMainGrid as the example shows it.</summary>
<Collection("HCPdll")>
Public Class MainGridTests
    Implements IDisposable

    Public Sub New()
        Database.Clear()
        Ui.Messages.Clear()
        Ui.Answers.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(AddressOf Ui.CloseAll)
    End Sub

    Private Shared Function ShowGrid(Optional ByVal tag As String = Nothing) As HCPdll.frmHCPMainGrid
        Dim grid As New HCPdll.frmHCPMainGrid
        grid.Tag = tag
        grid.Show()
        Return grid
    End Function

    <Fact>
    Public Sub ListsOneRowPerPractitioner()
        Database.AddPractitioner("1000001", "Naidoo")
        Database.AddPractitioner("1000002", "Smith", "Smith Practice")
        Ui.Run(Sub()
                   Dim grid = ShowGrid()
                   Dim view = Ui.Field(Of DataGridView)(grid, "DataGridView1")
                   Assert.Equal(2, view.Rows.Count)
                   Assert.Equal({"1000001", "1000002"}, view.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("nPracNo").Value)).OrderBy(Function(s) s))
               End Sub)
    End Sub

    Private Shared Function PracNos(ByVal view As DataGridView) As String()
        Return view.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("nPracNo").Value)).ToArray()
    End Function

    <Fact>
    Public Sub SortsByShownNameThenGroupPracticeNo()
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
                   Database.AddPractitioner("1000002", "Smith")
                   Ui.Field(Of ToolStripMenuItem)(grid, "ts_Refresh").PerformClick()
                   Assert.Equal({"1000001", "1000002"}, PracNos(Ui.Field(Of DataGridView)(grid, "DataGridView1")).OrderBy(Function(s) s))
               End Sub)
    End Sub
End Class
