''' <summary>The add, view and edit jobs, through frmHCPAdd as frmHCPMainGrid opens it.</summary>
<Collection("HCPdll")>
Public Class AddFormTests
    Inherits UiTests

    ''' <summary>Opens frmHCPAdd from a shown grid with ts_AddNew (Add new HCP) or cmView (View/Edit the current row).</summary>
    Private Shared Function Open(ByVal item As String) As HCPdll.frmHCPAdd
        ' The grid is shown before the menu item is clicked, and DoEvents pumps the messages the
        ' click queued, so the add form the item opens exists when Ui.OpenForm looks for it.
        Dim grid As New HCPdll.frmHCPMainGrid
        grid.Show()
        Ui.Field(Of ToolStripMenuItem)(grid, item).PerformClick()
        Application.DoEvents()
        Return Ui.OpenForm(Of HCPdll.frmHCPAdd)()
    End Function

    ''' <summary>Goes to a box, as a user tabbing in, and types into it; leaving it validates it.</summary>
    Private Shared Function Type(ByVal form As Form, ByVal box As String, ByVal text As String) As Control
        ' Asserting that Focus returns True makes the test fail at once if the box cannot take
        ' focus. DoEvents lets the enter handlers run before the text is set, for example a combo
        ' filling its list.
        Dim c = Ui.Field(Of Control)(form, box)
        Assert.True(c.Focus())
        Application.DoEvents()
        c.Text = text
        Return c
    End Function

    ''' <summary>Goes to a combo box, which fills its list on entering, and picks the item shown as text.</summary>
    Private Shared Function Pick(ByVal form As Form, ByVal box As String, ByVal item As String) As ComboBox
        Dim c = Ui.Field(Of ComboBox)(form, box)
        Assert.True(c.Focus())
        Application.DoEvents()
        ' FindStringExact gives -1 when no item shows exactly that text, and WinForms accepts
        ' SelectedIndex = -1 as "nothing chosen". A misspelt item therefore leaves the combo empty
        ' rather than throwing.
        c.SelectedIndex = c.FindStringExact(item)
        Return c
    End Function

    ''' <summary>
    ''' The defaults make a complete valid record. Boxes are typed in the order a user would tab
    ''' through them, so each Type leaves the previous box and validates it.
    ''' </summary>
    Private Shared Sub FillIn(ByVal form As Form, Optional ByVal surname As String = "Naidoo", Optional ByVal initials As String = "AB", Optional ByVal title As String = "Dr")
        Type(form, "tbSurname", surname)
        Type(form, "tbInnitials", initials)
        Type(form, "tbTitle", title)
        Pick(form, "cbType", "54- Dentist")
        Type(form, "tbGroupPracticeNo", "5555")
        Type(form, "tbPracticeNo", "1000001")
        Type(form, "tbPartnerNo", "01")
        Type(form, "mtbRegDate", "01/02/2020")
        Type(form, "mtbRegEndDate", "")
        Type(form, "tbStatus", "Active")
        Pick(form, "cbProvince", "Gauteng")
        Pick(form, "cbPayMethod", "EFT")
        Pick(form, "cbLanguage", "English")
        ' The address boxes sit on the third tab page. Controls on a page that is not selected
        ' cannot take focus, so the page is selected before Type's Focus assertion.
        Ui.Field(Of TabControl)(form, "TabControl1").SelectedIndex = 2
        Application.DoEvents()
        Type(form, "tbPhyAd1", "1 Main Road")
        Type(form, "tbPosAd1", "PO Box 1")
    End Sub

    Private Shared Sub Save(ByVal form As Form)
        ' DoEvents runs whatever the click queued before the caller asserts on the form or on
        ' Ui.Messages.
        Ui.Field(Of ToolStripMenuItem)(form, "ts_SaveRecord").PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub AddsAddressThenPractitionerAndTurnsReadOnly()
        Ui.Run(Sub()
                   Dim form = Open("ts_AddNew")
                   FillIn(form)
                   Ui.Field(Of TabControl)(form, "TabControl1").SelectedIndex = 0
                   Application.DoEvents()
                   Save(form)
                   Assert.False(Ui.Field(Of ToolStripMenuItem)(form, "ts_SaveRecord").Visible)
                   Assert.True(Ui.Field(Of TextBox)(form, "tbSurname").ReadOnly)
                   Assert.True(Ui.Field(Of MaskedTextBox)(form, "mtbRegDate").ReadOnly)
               End Sub)
        ' No message may have been recorded during the run. The practitioner's FK_AddressID must
        ' equal the single address row's id, which ties the two saved rows together.
        Assert.Empty(Ui.Messages)
        Dim address = Database.Query("SELECT id, tPhAd1, tPosAd1 FROM tblAddress").Rows.Cast(Of DataRow).Single()
        Dim practitioner = Database.Query("SELECT * FROM tblMHCP").Rows.Cast(Of DataRow).Single()
        Assert.Equal("1 Main Road", address("tPhAd1"))
        Assert.Equal("PO Box 1", address("tPosAd1"))
        Assert.Equal(address("id"), practitioner("FK_AddressID"))
        ' 54 is the leading code of the picked "54- Dentist" entry.
        Assert.Equal(54L, practitioner("fk_Values_Dicipline"))
        Assert.Equal("English", practitioner("tLanguage"))
        ' VB date literals are month/day/year, so #1/2/2020# is the "01/02/2020" typed into
        ' mtbRegDate.
        Assert.Equal(#1/2/2020#, practitioner("dRegStartDate"))
        Assert.Equal(Environment.UserDomainName & "\" & Environment.UserName, practitioner("tLUPUser"))
        Assert.InRange(CDate(practitioner("tLUPDate")), Now.AddMinutes(-1), Now)
    End Sub
    <Fact>
    Public Sub SaveWaitsUntilNoErrorShows()
        Ui.Run(Sub()
                   Dim form = Open("ts_AddNew")
                   FillIn(form)
                   Dim pages = Ui.Field(Of TabControl)(form, "TabControl1")
                   ' Blanks the address line and then gives an 8-digit practice number, over the
                   ' 7-digit limit. Typing into tbPartnerNo and tbStatus afterwards moves focus
                   ' off tbPracticeNo, which validates it.
                   Type(form, "tbPhyAd1", "")
                   pages.SelectedIndex = 0
                   Type(form, "tbPracticeNo", "12345678")
                   Type(form, "tbPartnerNo", "02")
                   Type(form, "tbStatus", "Active")
                   Save(form)
                   ' Fixing the practice number still leaves the address line blank, so this
                   ' second save is refused as well.
                   Type(form, "tbPracticeNo", "1000001")
                   pages.SelectedIndex = 2
                   Save(form)
                   ' The save item is still showing and no practitioner row exists, so neither
                   ' refused save wrote anything.
                   Assert.True(Ui.Field(Of ToolStripMenuItem)(form, "ts_SaveRecord").Visible)
                   Assert.Empty(Database.Query("SELECT id FROM tblMHCP").Rows)
                   ' Filling the empty address line in, no other box left, is enough to save.
                   Type(form, "tbPhyAd1", "1 Main Road")
                   Save(form)
               End Sub)
        ' Exactly two messages, one per refused save. The third save, with nothing left in error,
        ' adds none.
        Assert.Equal(Enumerable.Repeat("Errors must be corrected before the record can be saved", 2), Ui.Messages)
        Assert.Equal("1000001", Database.Query("SELECT nPracNo FROM tblMHCP").Rows.Cast(Of DataRow).Single()(0))
        Assert.Equal("1 Main Road", Database.Query("SELECT tPhAd1 FROM tblAddress").Rows.Cast(Of DataRow).Single()(0))
    End Sub

    <Fact>
    Public Sub FailedAddStaysOpenToSaveAgain()
        Ui.Run(Sub()
                   Dim form = Open("ts_AddNew")
                   Ui.Field(Of TabControl)(form, "TabControl1").SelectedIndex = 2
                   Application.DoEvents()
                   ' Saved from Contact Information alone, the practitioner has no practice number, which the database refuses.
                   Type(form, "tbPhyAd1", "1 Main Road")
                   Save(form)
                   Assert.True(Ui.Field(Of ToolStripMenuItem)(form, "ts_SaveRecord").Visible)
                   ' After the failure the form stays in edit mode, with the save item showing and
                   ' the address box writable.
                   Assert.False(Ui.Field(Of TextBox)(form, "tbPhyAd1").ReadOnly)
                   Ui.Field(Of TabControl)(form, "TabControl1").SelectedIndex = 0
                   FillIn(form)
                   Save(form)
                   Assert.False(Ui.Field(Of ToolStripMenuItem)(form, "ts_SaveRecord").Visible)
               End Sub)
        ' The single "Ooops - " message comes from the database failure; the retry after FillIn
        ' adds no message.
        Assert.StartsWith("Ooops - ", Ui.Messages.Single())
        ' After the failed save and the retry there is exactly one address row.
        Assert.Equal(1, Database.Query("SELECT id FROM tblAddress").Rows.Count)
        Assert.Equal("1000001", Database.Query("SELECT nPracNo FROM tblMHCP").Rows.Cast(Of DataRow).Single()(0))
    End Sub

    ''' <summary>
    ''' Moving focus to tbTitle makes the typed box lose focus and validate. Its ErrorProvider text
    ''' is then read, where "" means no error.
    ''' </summary>
    Private Shared Function ErrorAfterLeaving(ByVal form As Form, ByVal box As String, ByVal text As String) As String
        Dim c = Type(form, box, text)
        Ui.Field(Of Control)(form, "tbTitle").Focus()
        Application.DoEvents()
        Return Ui.Field(Of ErrorProvider)(form, "ErrorProvider1").GetError(c)
    End Function

    <Fact>
    Public Sub NumberBoxesMustBeNumericAndShortEnough()
        Ui.Run(Sub()
                   Dim form = Open("ts_AddNew")
                   For Each box In {"tbPracticeNo", "tbGroupPracticeNo"}
                       ' Worked cases for each box: "12345678" has 8 digits, over the limit, and
                       ' "12a" holds a letter, so both give an error. "1234567" is exactly 7
                       ' digits and clears the error.
                       Assert.Equal("Field Lentgh is only 7 long.", ErrorAfterLeaving(form, box, "12345678"))
                       Assert.Equal("Field must contain numeric digits", ErrorAfterLeaving(form, box, "12a"))
                       Assert.Equal("", ErrorAfterLeaving(form, box, "1234567"))
                   Next
                   ' tbPartnerNo allows 2 characters, so "123" fails and "12" passes.
                   Assert.Equal("Field Lentgh is only 2 long.", ErrorAfterLeaving(form, "tbPartnerNo", "123"))
                   Assert.Equal("", ErrorAfterLeaving(form, "tbPartnerNo", "12"))
               End Sub)
    End Sub

    <Fact>
    Public Sub MandatoryAndDateBoxesAreChecked()
        Ui.Run(Sub()
                   Dim form = Open("ts_AddNew")
                   Assert.Equal("Mandatory Field - Can not be blank", ErrorAfterLeaving(form, "tbStatus", ""))
                   Assert.Equal("", ErrorAfterLeaving(form, "tbStatus", "Active"))
                   Type(form, "tbGroupPracticeNo", "5555")
                   ' cbType is expected to carry its blank error without having been entered, only
                   ' after tbGroupPracticeNo was typed into.
                   Assert.Equal("Mandatory Field - Can not be blank", Ui.Field(Of ErrorProvider)(form, "ErrorProvider1").GetError(Ui.Field(Of Control)(form, "cbType")))
                   Dim types = Pick(form, "cbType", "54- Dentist")
                   Assert.Equal("", ErrorAfterLeaving(form, "cbType", types.Text))
                   ' "99/99/2020" fills the mask but is no real date, so it gives the date error
                   ' rather than a blank or length error.
                   Assert.Equal("Field must be a date", ErrorAfterLeaving(form, "mtbRegDate", "99/99/2020"))
                   Assert.Equal("", ErrorAfterLeaving(form, "mtbRegDate", "01/02/2020"))
               End Sub)
    End Sub

    <Fact>
    Public Sub NamesMayBeBlankOnlyWithAGroupPracticeNo()
        Ui.Run(Sub()
                   Dim form = Open("ts_AddNew")
                   For Each box In {"tbSurname", "tbInnitials", "tbTitle"}
                       Assert.Equal("Mandatory Field - Can not be blank", ErrorAfterLeaving(form, box, ""))
                   Next
                   ' FillIn still fills tbGroupPracticeNo after the blank names, and the save must
                   ' then go through without any message.
                   FillIn(form, "", "", "")
                   Save(form)
               End Sub)
        Assert.Empty(Ui.Messages)
        ' Convert.ToString turns DBNull into "", so a stored NULL and a stored empty surname both
        ' pass.
        Assert.Equal("", Convert.ToString(Database.Query("SELECT tSurname FROM tblMHCP").Rows.Cast(Of DataRow).Single()(0)))
    End Sub
    <Fact>
    Public Sub ValueListsShowTheirEntriesAndKeepTheChoice()
        Ui.Run(Sub()
                   Dim form = Open("ts_AddNew")
                   Dim types = Pick(form, "cbType", "54- Dentist")
                   Assert.Equal(7, types.Items.Count)
                   Assert.Equal("14- General Practitioner", types.GetItemText(types.Items(0)))
                   Dim language = Pick(form, "cbLanguage", "English")
                   ' OrderBy with the key t <> "English" puts English first, because False sorts
                   ' before True. Being stable, it keeps the other four in list order, so the
                   ' assertion fixes both the set of entries and their order.
                   Assert.Equal({"English", "Afrikaans", "isiZulu", "isiXhosa", "Sesotho"}, language.Items.Cast(Of Object).Select(Function(i) language.GetItemText(i)).OrderBy(Function(t) t <> "English"))
                   Type(form, "tbTitle", "Dr")
                   ' Typing into tbTitle leaves both combos. The type combo then shows only the
                   ' code "54" while the language combo keeps the full text.
                   Assert.Equal("54", types.Text)
                   Assert.Equal("English", language.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub GroupPracticeNoLooksUpThePracticeName()
        Database.AddPractitioner("1000001", "Naidoo", "Naidoo Practice", "5555")
        Database.AddPractitioner("1000002", "Smith", Nothing, "6666")
        Ui.Run(Sub()
                   Dim form = Open("ts_AddNew")
                   Dim name = Ui.Field(Of TextBox)(form, "tbPracticeName")
                   ' Known number, unknown, known again, then a number whose practitioner has no
                   ' practice name. The expected names are "Naidoo Practice", "", "Naidoo
                   ' Practice" and "", so an unknown or nameless number must clear the box.
                   For Each number In {"5555", "7777", "5555", "6666"}
                       Type(form, "tbGroupPracticeNo", number)
                       ' Typing into tbPracticeNo leaves tbGroupPracticeNo, so that box is
                       ' validated before the name is checked.
                       Type(form, "tbPracticeNo", "1000003")
                       Assert.Equal(If(number = "5555", "Naidoo Practice", ""), name.Text)
                   Next
               End Sub)
    End Sub

    Private Shared Function AddTypedPractitioner() As Long
        Dim id = Database.AddPractitioner("1000001", "Naidoo", "Naidoo Practice", "5555")
        ' Fills the discipline, language, province, status and start date so the view and edit
        ' tests open a fully typed record. @p0 and @p1 take the following arguments in order.
        Database.Query("UPDATE tblMHCP SET fk_Values_Dicipline = 54, tLanguage = 'English', tProvince = 'Gauteng', tStatus = 'Active', dRegStartDate = @p0 WHERE id = @p1", #1/2/2020#, id)
        Return id
    End Function

    <Fact>
    Public Sub ViewShowsTheRecordReadOnly()
        AddTypedPractitioner()
        Ui.Run(Sub()
                   Dim form = Open("cmView")
                   Assert.Equal("View HCP", form.Text)
                   Assert.Equal("Naidoo", Ui.Field(Of TextBox)(form, "tbSurname").Text)
                   Assert.Equal("01/02/2020", Ui.Field(Of MaskedTextBox)(form, "mtbRegDate").Text)
                   Assert.Equal("1 Main Road", Ui.Field(Of TextBox)(form, "tbPhyAd1").Text)
                   Assert.True(Ui.Field(Of TextBox)(form, "tbSurname").ReadOnly)
                   Assert.True(Ui.Field(Of MaskedTextBox)(form, "mtbRegDate").ReadOnly)
                   Dim language = Ui.Field(Of ComboBox)(form, "cbLanguage")
                   Assert.Equal("English", language.Text)
                   ' Focus is expected to fail, so in view mode the combo cannot even be entered,
                   ' not just left unedited.
                   Assert.False(language.Focus())
                   Assert.False(Ui.Field(Of ToolStripMenuItem)(form, "ts_SaveRecord").Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub EditSavesBothRowsStampedAndTurnsReadOnly()
        Dim id = AddTypedPractitioner()
        Ui.Run(Sub()
                   Dim form = Open("cmView")
                   Ui.Field(Of ToolStripMenuItem)(form, "ts_Edit").PerformClick()
                   Assert.False(Ui.Field(Of TextBox)(form, "tbSurname").ReadOnly)
                   ' After ts_Edit the type combo shows the full entry. After saving it shows only
                   ' the code, as asserted below.
                   Assert.Equal("54- Dentist", Ui.Field(Of ComboBox)(form, "cbType").Text)
                   Type(form, "tbSurname", "Naidu")
                   Pick(form, "cbLanguage", "Afrikaans")
                   Pick(form, "cbType", "86- Psychologist")
                   Ui.Field(Of TabControl)(form, "TabControl1").SelectedIndex = 2
                   Application.DoEvents()
                   Type(form, "tbPhyAd1", "2 Main Road")
                   Ui.Field(Of TabControl)(form, "TabControl1").SelectedIndex = 0
                   Application.DoEvents()
                   Save(form)
                   Assert.Equal("86", Ui.Field(Of ComboBox)(form, "cbType").Text)
                   Assert.True(Ui.Field(Of TextBox)(form, "tbSurname").ReadOnly)
                   Assert.False(Ui.Field(Of ToolStripMenuItem)(form, "ts_SaveRecord").Visible)
               End Sub)
        Assert.Empty(Ui.Messages)
        Dim practitioner = Database.Query("SELECT * FROM tblMHCP WHERE id = @p0", id).Rows(0)
        Assert.Equal("Naidu", practitioner("tSurname"))
        Assert.Equal("Afrikaans", practitioner("tLanguage"))
        Assert.Equal(86L, practitioner("fk_Values_Dicipline"))
        Assert.Equal(Environment.UserDomainName & "\" & Environment.UserName, practitioner("tLUPUser"))
        Assert.InRange(CDate(practitioner("tLUPDate")), Now.AddMinutes(-1), Now)
        ' The address row is found through the practitioner's FK_AddressID, so the edit must
        ' update the linked address rather than add a new one.
        Assert.Equal("2 Main Road", Database.Query("SELECT tPhAd1 FROM tblAddress WHERE id = @p0", practitioner("FK_AddressID")).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub EditWithAHalfTypedDateStaysEditable()
        Dim id = AddTypedPractitioner()
        Ui.Run(Sub()
                   Dim form = Open("cmView")
                   Ui.Field(Of ToolStripMenuItem)(form, "ts_Edit").PerformClick()
                   ' "12/0" leaves the date mask incomplete. The first save is expected to fail
                   ' with the one "Ooops - " message and keep the box writable, and a full date
                   ' then saves.
                   Dim endDate = Type(form, "mtbRegEndDate", "12/0")
                   Save(form)
                   Assert.True(Ui.Field(Of ToolStripMenuItem)(form, "ts_SaveRecord").Visible)
                   Assert.False(CType(endDate, MaskedTextBox).ReadOnly)
                   Type(form, "mtbRegEndDate", "12/31/2030")
                   Save(form)
                   Assert.False(Ui.Field(Of ToolStripMenuItem)(form, "ts_SaveRecord").Visible)
               End Sub)
        Assert.StartsWith("Ooops - ", Ui.Messages.Single())
        ' #12/31/2030# is month/day/year, the same date as the "12/31/2030" typed.
        Assert.Equal(#12/31/2030#, Database.Query("SELECT dRegEndDate FROM tblMHCP WHERE id = @p0", id).Rows(0)(0))
    End Sub
End Class
