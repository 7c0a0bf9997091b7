Imports HCPdll.dsHCPTableAdapters

''' <summary>The public table adapters, as a caller uses them, against the database.</summary>
<Collection("HCPdll")>
Public Class DataAccessTests

    ''' <summary>
    ''' xUnit builds a new instance for each fact, so this runs before every test. Database.Clear
    ''' deletes tblMHCP rows before tblAddress rows, so each test starts on empty tables.
    ''' </summary>
    Public Sub New()
        Database.Clear()
    End Sub

    <Fact>
    Public Sub AdaptersReadAndWriteWhatTheDatabaseHolds()
        Dim addresses As New tblAddressTableAdapter()
        Dim practitioners As New tblMHCPTableAdapter()
        ' Insert returns the number of rows it wrote, so 1 means exactly one address row was
        ' added.
        Assert.Equal(1, addresses.Insert("P", "1 Main Road", Nothing, Nothing, Nothing, "4001", Nothing, Nothing, Nothing, Nothing, Nothing, "031 555 1234", Nothing, Nothing, Nothing))
        Dim addressId As Long = addresses.GetMaxID().Value
        Assert.Equal("1 Main Road", addresses.GetDataBy1(addressId).Rows(0)("tPhAd1"))
        ' The arguments are positional and follow the adapter's parameter order, so one shifted
        ' argument puts a value in the wrong column. addressId links the practitioner to the
        ' address inserted above.
        Assert.Equal(1, practitioners.InsertNewAddress("5555", "1000001", "01", Nothing, "14", "Dr", "AB", "Naidoo Practice", "Naidoo", "English",
            Nothing, Nothing, "South Africa", "Gauteng", Nothing, "EFT", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            #1/2/2020#, Nothing, Nothing, Nothing, "A", "tester", #3/4/2024 10:11:12 AM#, addressId, Nothing))

        Dim ds As New HCPdll.dsHCP()
        ' Constraints are turned off so that filling only tblMHCP cannot fail on rules that
        ' involve the dataset's other tables.
        ds.EnforceConstraints = False
        practitioners.FillByDisplayName(ds.tblMHCP)
        Dim id As Long = CLng(ds.tblMHCP.Rows(0)("id"))
        Assert.Equal(addressId, CLng(ds.tblMHCP.Rows(0)("FK_AddressID")))
        ' The discipline was passed as the string "14" and reads back as the number 14.
        Assert.Equal(14L, CLng(ds.tblMHCP.Rows(0)("fk_Values_Dicipline")))
        Assert.Equal(#1/2/2020#, CDate(practitioners.GetDataBy2(id).Rows(0)("dRegStartDate")))
        Assert.Single(practitioners.GetData().Rows)
        Dim view As New HCPdll.dsHCP.lstViewHCPDataTable()
        Call New lstViewHCPTableAdapter().Fill(view)
        Assert.Equal("Naidoo Practice", view.Rows(0)("DisplayName"))

        ' An edit of a filled row is written back through the optimistic-concurrency UPDATE.
        practitioners.FillByID(ds.tblMHCP, id)
        ds.tblMHCP.Rows(0)("tSurname") = "Pillay"
        Assert.Equal(1, practitioners.Update(ds.tblMHCP))
        Assert.Equal("Pillay", Database.Query("SELECT tSurname FROM tblMHCP WHERE id = @p0", id).Rows(0)(0))
        addresses.FillById(ds.tblAddress, addressId)
        ds.tblAddress.Rows(0)("tTelNo") = "031 555 9999"
        Assert.Equal(1, addresses.Update(ds.tblAddress))

        ' The practitioner is deleted before its address, the same order Database.Clear uses.
        Assert.Equal(1, practitioners.Delete(id))
        Assert.Equal(1, addresses.Delete(addressId))
        Assert.Empty(practitioners.GetData().Rows)
        Assert.Empty(addresses.GetData().Rows)
        Assert.False(addresses.GetMaxID().HasValue)
    End Sub

    <Fact>
    Public Sub ValueListsKeepToTheirDescriptor()
        Dim lists As New tblValueListTableAdapter()
        ' Every row GetDataBy returns must carry the descriptor it was asked for. The list must
        ' also be non-empty, so the database script has to seed at least one Province row.
        Dim provinces As HCPdll.dsHCP.tblValueListDataTable = lists.GetDataBy("Province")
        Assert.NotEmpty(provinces.Rows)
        Assert.All(provinces.Rows.Cast(Of DataRow), Sub(r) Assert.Equal("Province", r("tDescriptor")))
        Dim types As HCPdll.dsHCP.tblValueListDataTable = lists.GetDataBy1()
        ' tPickList must be tDes1, a hyphen and a space, then tValue. For example, tDes1 "A" with
        ' tValue "B" gives "A- B".
        Assert.All(types.Rows.Cast(Of DataRow), Sub(r) Assert.Equal(CStr(r("tDes1")) & "- " & CStr(r("tValue")), r("tPickList")))
        ' The rows must already come back in ordinal order of tDes1, so this checks the query's
        ' sort and not only its content.
        Assert.Equal(types.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("tDes1"))).OrderBy(Function(s) s, StringComparer.Ordinal), types.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("tDes1"))))
        ' GetDataBy1 must return as many rows as the full list has with descriptor "HCP Type".
        Assert.Equal(lists.GetData().Rows.Cast(Of DataRow).Count(Function(r) CStr(r("tDescriptor")) = "HCP Type"), types.Rows.Count)
    End Sub
End Class
