Public Class frmHCPAdd
    'Saving the Edited or Added record

    Dim xErr As String
    Private Sub ts_SaveRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_SaveRecord.Click
        Dim tblAdd As Data.DataRow
        Dim tblMHCP As Data.DataRow
        Dim xAdd As Integer
        ' Each save checks afresh, so a box that an earlier save flagged no longer blocks it once filled in.
        xErr = ""
        ValidateMandatoryItems()
        ' Moving the focus raises Validating on the control that still has it (Mono's Validate
        ' does nothing), so its value and error state are set before the checks below.
        TabControl1.Focus() 'Try to force a validating event ....
        ' Each check overwrites xErr, so an error still shown on a checked box counts too.
        For Each box As Control In New Control() {tbSurname, tbInnitials, tbTitle, cbType, tbGroupPracticeNo, tbPracticeNo, tbPartnerNo, mtbRegDate, tbStatus, cbProvince, cbLanguage, cbPayMethod}
            If ErrorProvider1.GetError(box) <> "" Then xErr = "Error"
        Next
        If xErr = "Error" Then
            MsgBox("Errors must be corrected before the record can be saved")
            Exit Sub
        End If
        ' The form title selects the mode. An unset xErr (Nothing) compares equal to "" in VB, so
        ' a form on which no check has run takes this path.
        If xErr = "" And Me.Text <> "View HCP" Then
            Try
                'Check here whether there are any Errors in the tblAddress or tblMHCP tables
                tblAdd = TblAddressBindingSource.Current.row
                tblMHCP = TblMHCPBindingSource.Current.row
                If tblAdd.HasErrors Or tblMHCP.HasErrors Then
                    MsgBox("The Record has errors - Can not be saved")
                    Exit Sub
                End If
                TblAddressBindingSource.EndEdit()
                TblAddressTableAdapter1.Update(DsHCP1.tblAddress)
                ' The id read from the first address row becomes the practitioner's FK_AddressID.
                ' So the address must be saved first, and that row must hold its database id once
                ' Update returns. In add mode it is the single row created at load.
                xAdd = DsHCP1.tblAddress.Rows(0).Item("id")
                tblMHCP("FK_AddressID") = xAdd
                ' Stamped on the row itself, replacing the values put into the hidden TextBox1 and
                ' TextBox2 at load.
                tblMHCP("tLUPDate") = Now()
                tblMHCP("tLUPUser") = My.User.Name
                TblMHCPBindingSource.EndEdit()
                TblMHCPTableAdapter1.Update(DsHCP1.tblMHCP)

            Catch ex As Exception
                MsgBox("Ooops - " & ex.Message.ToUpper)
                ' The form stays open to save again; the failed update marked its row in error.
                tblAdd.ClearErrors()
                tblMHCP.ClearErrors()
                Exit Sub
            End Try

            'Set the Save Button Tab Page to invisible -Noly required when an edit or update is performed
            ts_SaveRecord.Visible = False
            'Set all the text / combo/ maskedboxes to be readonly so that they cannot be changed during a view
            SetAllReadOnly(Me)

        Else
            SaveEditedRecord()
        End If

    End Sub

    Private Sub frmHCPAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's bindings ignore the date boxes' format string, so their dates are formatted here.
        ' Nor can they parse an empty box (or date mask) into a number or date, and then keep the
        ' focus in it and the form open, so that is no value.
        For Each box As MaskedTextBox In New MaskedTextBox() {mtbRegDate, mtbRegEndDate, mtbSusDate, mtbSusEndDate}
            AddHandler box.DataBindings("Text").Format, AddressOf DateBox_Format
            AddHandler box.DataBindings("Text").Parse, AddressOf EmptyBox_Parse
        Next
        AddHandler cbType.DataBindings("Text").Parse, AddressOf EmptyBox_Parse
        If Me.Text = "View HCP" Then
            SetAllReadOnly(Me)
            'Set the Edit record toolstrip to visible....
            ts_Edit.Visible = True
            ts_SaveRecord.Visible = False
            'Load the Address Record into the Window....
            TblAddressTableAdapter1.FillById(DsHCP1.tblAddress, xHCPAddressID)
            TblMHCPTableAdapter1.FillByID(DsHCP1.tblMHCP, xHCPID)
        Else
            'Put DataTable into Add Mode
            'Set Save Record Button to visible
            ts_Edit.Visible = False
            ts_SaveRecord.Visible = True
            TblAddressBindingSource.AllowNew = True
            TblMHCPBindingSource.AllowNew = True
            ' Constraint checks are switched off on the dataset, so the blank rows added below are
            ' accepted while still incomplete.
            DsHCP1.EnforceConstraints = False
            ' This adds exactly one new row to each table. The save path works on these through
            ' Current and Rows(0).
            TblMHCPBindingSource.AddNew()
            TblAddressBindingSource.AddNew()
            TextBox1.Text = My.User.Name
            TextBox2.Text = Now.ToString
        End If
    End Sub

    Private Sub DateBox_Format(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is Date Then e.Value = CDate(e.Value).ToString("d")
    End Sub

    Private Sub EmptyBox_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If e.Value = "" Or e.Value Like "  /  /" Then e.Value = DBNull.Value
    End Sub

    ''' <summary>
    ''' Raised when the form itself is validated, and shows this message each time.
    ''' </summary>
    Private Sub frmHCPAdd_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Validating
        MsgBox("Now Validating the Datainput", MsgBoxStyle.Information)
    End Sub


    Private Sub SaveEditedRecord()
        Dim xReg As Date
        Dim xRegEnd As Date
        Dim xSus As Date
        Dim xSusEnd As Date
        ' A half-typed date can't be converted; that is reported below as a failed save is.
        Try
            'Ensure that the mask boxes contain a proper Date structure
            If mtbRegDate.Text Like "  /  /" Then
                xReg = #1/1/1900#
            Else
                xReg = mtbRegDate.Text
            End If
            If mtbRegEndDate.Text Like "  /  /" Then
                xRegEnd = #1/1/1900#
            Else
                xRegEnd = mtbRegEndDate.Text
            End If
            If mtbSusDate.Text Like "  /  /" Then
                xSus = #1/1/1900#
            Else
                xSus = mtbSusDate.Text
            End If
            If mtbSusEndDate.Text Like "  /  /" Then
                xSusEnd = #1/1/1900#
            Else
                xSusEnd = mtbSusEndDate.Text
            End If
            'Place the Date Last Updated and the Date Last Updated By into the DB
            TextBox2.Text = Now.ToString    'Date Last Updated

            'Place backend Edit in here - Save the Mofied Record into the Dataset and Update the DB parent to child order dependent
            ' Rows(0) is the record loaded by FillByID in view mode.
            TblAddressBindingSource.EndEdit()
            TblAddressTableAdapter1.Update(DsHCP1.tblAddress)
            DsHCP1.Tables("tblMHCP").Rows(0).Item("tLUPUser") = My.User.Name
            DsHCP1.Tables("tblMHCP").Rows(0).Item("tLUPDate") = Now()
            TblMHCPBindingSource.EndEdit()
            TblMHCPTableAdapter1.Update(DsHCP1.tblMHCP)
        Catch ex As Exception
            MsgBox("Ooops - " & ex.Message)
            ' The form stays editable, so the edits can be saved again.
            Exit Sub
        End Try
        'Set the Save Button Tab Page to invisible -Noly required when an edit or update is performed
        ts_SaveRecord.Visible = False
        'Set all the text / combo/ maskedboxes to be readonly so that they cannot be changed during a view
        SetAllReadOnly(Me)
    End Sub

  
    ''' <summary>
    ''' The value list is bound only while the box has focus; cbType_Validating unbinds it again.
    ''' </summary>
    Private Sub cbType_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles cbType.Enter
    
        'Call using the TblValueListTableAdapter1 the table adapter - 
        'Call the Fill method but with the addition of text i.e. "Language"
        'The Fill method is customised to use the WHERE CLAUSE
        TblValueListTableAdapter1.FillOnlyHCP(DsHCP1.tblValueList)
        'Use the DsHCP1 table tblValueList and then use the LING Method (i.e. Where...and is equal too)
        'Then populate the combo box with the above critera 
        Dim dt As DataTable = DsHCP1.tblValueList
        ' Setting DataSource below resets the selection, so the code the box holds (its text once
        ' cbType_Validating has unbound the list) is kept and its entry selected again.
        Dim xCode As Object = If(cbType.SelectedValue, cbType.Text)
        'Check that the DS Table is not empty - i.e. Nothing
        If Not dt Is Nothing Then
            With Me.cbType
                .DataSource = dt
                ' tDes1 is the code kept in the record; tPickList is the text shown.
                .ValueMember = "tDes1"
                .DisplayMember = "tPickList"
                'this shoulf be the Title of the Dr or Multi if PHC -1 Cannot leave blank
            End With
            If xCode <> "" Then
                cbType.SelectedValue = xCode
            End If
        Else
            cbType.Text = "Nothing in the array"
        End If
    End Sub

    Private Sub cbType_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
            Handles cbType.Validating
        Dim C As String

        ' With nothing selected, the typed text is kept and only checked for being blank.
        If Me.cbType.SelectedValue Is Nothing Then
            MandatoryField(sender)
            Exit Sub
        Else
            C = Me.cbType.SelectedValue.ToString
        End If
        With Me.cbType
            ' The list is unbound before the text is written, so the bound column
            ' fk_Values_Dicipline receives the trimmed tDes1 code rather than the tPickList label
            ' shown in the list.
            .DataSource = Nothing
            .ValueMember = Nothing
            .DisplayMember = Nothing
        End With
        Me.cbType.Text = Trim(C)
        MandatoryField(sender)

    End Sub

    Private Sub tbGroupPracticeNo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
            Handles tbGroupPracticeNo.Validating
        Dim con As SqlClient.SqlConnection
        Dim xQuery As String
        Dim sqlComm As SqlClient.SqlCommand
        Dim xPractice As String

        ' The group practice number must be numeric and at most 7 characters long.
        NumField(sender)
        If ErrorProvider1.GetError(sender) = "" Then LenField(sender, 7)
        ' Surname, initials and title may be blank with a group practice number: check them again.
        tbSurname_Validating(tbSurname, Nothing)
        tbInnitials_Validating(tbInnitials, Nothing)
        tbTitle_Validating(tbTitle, Nothing)

        ' GetError returns an empty string when no error is set, so the lookup runs only when the
        ' box carries no error text.
        If ErrorProvider1.GetError(sender) Is Nothing Or ErrorProvider1.GetError(sender).ToString = "" Then
            xQuery = "Select tPracticeName from tblMHCP where nGrpPracNo = @GrpPracNo"
            con = New SqlClient.SqlConnection(My.Settings.conEMED)
            sqlComm = New SqlClient.SqlCommand(xQuery, con)
            sqlComm.Parameters.AddWithValue("@GrpPracNo", CStr(sender.text))
            con.Open()
            ' With no matching group practice (Nothing) or no name (DBNull) the name box is cleared.
            ' When several rows match, the first row's name is shown.
            Try
                xPractice = sqlComm.ExecuteScalar & ""
            Finally
                con.Close()
            End Try
            tbPracticeName.Text = xPractice
        End If
    End Sub

    Private Sub tbSurname_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
            Handles tbSurname.Validating
        MandatoryField(sender)
        ' Surname may be left blank when a group practice number is entered. In that case the
        ' error and the flag are cleared.
        If Len(sender.text) = 0 And Len(tbGroupPracticeNo.Text) > 0 Then
            ErrorProvider1.SetError(sender, String.Empty)
            xErr = ""
        End If

    End Sub

    ''' <summary>
    ''' Len of Nothing is 0, so empty or missing text counts as blank. Each call both sets the error
    ''' text and overwrites the form-wide xErr flag.
    ''' </summary>
    Private Sub MandatoryField(ByVal Sender As Object)
        Dim x As System.Windows.Forms.Control

        x = Sender
        If Len(Sender.Text) = 0 Then
            ErrorProvider1.SetError(x, "Mandatory Field - Can not be blank")
            xErr = "Error"
        Else
            ErrorProvider1.SetError(x, "")
            xErr = ""
        End If
    End Sub

    Private Sub NumField(ByVal Sender As Object)
        Dim x As Control
        x = Sender
        ' IsNumeric rejects an empty box but accepts signs and decimals, so "12.5" passes.
        If Not IsNumeric(Sender.Text) Then
            ErrorProvider1.SetError(x, "Field must contain numeric digits")
            xErr = "Error"
        Else
            ErrorProvider1.SetError(x, "")
            xErr = ""
        End If
    End Sub

    Private Sub LenField(ByVal Sender As Object, ByVal xValLen As Integer)
        Dim x As Control
        x = Sender
        ' For example, with xValLen 2, "12" passes and "123" fails.
        If Len(Sender.Text) > xValLen Then
            ErrorProvider1.SetError(x, "Field Lentgh is only " & xValLen & " long.")
            xErr = "Error"
        Else
            ErrorProvider1.SetError(x, "")
            xErr = ""
        End If

    End Sub

    Private Sub DateField(ByVal Sender As Object)
        Dim x As Control
        x = Sender
        ' IsDate follows the current culture's date order. An empty mask "  /  /" is not a date,
        ' so the registration date cannot be left blank.
        If Not IsDate(Sender.Text) Then
            ErrorProvider1.SetError(x, "Field must be a date")
            xErr = "Error"
        Else
            ErrorProvider1.SetError(x, "")
            xErr = ""
        End If

    End Sub

    Private Sub tbInnitials_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
            Handles tbInnitials.Validating
        MandatoryField(sender)
        ' Same rule as surname: blank is accepted when a group practice number is entered.
        If Len(sender.text) = 0 And Len(tbGroupPracticeNo.Text) > 0 Then
            ErrorProvider1.SetError(sender, String.Empty)
            xErr = ""
        End If
    End Sub

    Private Sub tbTitle_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
            Handles tbTitle.Validating
        MandatoryField(sender)
        ' Same rule as surname: blank is accepted when a group practice number is entered.
        If Len(sender.text) = 0 And Len(tbGroupPracticeNo.Text) > 0 Then
            ErrorProvider1.SetError(sender, String.Empty)
            xErr = ""
        End If
    End Sub


    Private Sub tbStatus_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
            Handles tbStatus.Validating
        MandatoryField(sender)
    End Sub

    Private Sub tbPosAd1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        MandatoryField(sender)
    End Sub

    Private Sub tbPosCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        MandatoryField(sender)
    End Sub

    Private Sub tbPracticeNo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
            Handles tbPracticeNo.Validating
        NumField(sender)
        If ErrorProvider1.GetError(sender) = "" Then LenField(sender, 7)
    End Sub

    Private Sub tbPartnerNo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
            Handles tbPartnerNo.Validating
        NumField(sender)
        If ErrorProvider1.GetError(sender) = "" Then LenField(sender, 2)
    End Sub

    Private Sub mtbRegDate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
            Handles mtbRegDate.Validating
        DateField(sender)
    End Sub

    Private Sub cbLanguage_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLanguage.Enter
        'Call using the TblValueListTableAdapter1 the table adapter - 
        'Call the Fill method but with the addition of text i.e. "Language"
        'The Fill method is customised to use the WHERE CLAUSE
        TblValueListTableAdapter1.FillByDescriptor(DsHCP1.tblValueList, "Language")
        'Use the DsHCP1 table tblValueList and then use the LING Method (i.e. Where...and is equal too)
        'Then populate the combo box with the above critera 
        Dim dt As DataTable = DsHCP1.tblValueList
        'Check that the DS Table is not empty - i.e. Nothing
        If Not dt Is Nothing Then
            ' All the value-list combos share DsHCP1.tblValueList, so each one is unbound in its
            ' Validating handler before another refills the table.
            With Me.cbLanguage
                .DataSource = dt
                .ValueMember = "tValue"
                .DisplayMember = "tValue"
            End With
        Else
            cbLanguage.Text = "Nothing in the array"
        End If
    End Sub

    Private Sub cbPayMethod_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbPayMethod.Enter
        'Call using the TblValueListTableAdapter1 the table adapter - 
        'Call the Fill method but with the addition of text i.e. "Language"
        'The Fill method is customised to use the WHERE CLAUSE
        TblValueListTableAdapter1.FillByDescriptor(DsHCP1.tblValueList, "PayMethod")
        'Use the DsHCP1 table tblValueList and then use the LING Method (i.e. Where...and is equal too)
        'Then populate the combo box with the above critera 
        Dim dt As DataTable = DsHCP1.tblValueList
        'Check that the DS Table is not empty - i.e. Nothing
        If Not dt Is Nothing Then
            With Me.cbPayMethod
                .DataSource = dt
                .ValueMember = "tValue"
                .DisplayMember = "tValue"
            End With
        Else
            cbPayMethod.Text = "Nothing in the array"
        End If
    End Sub

    Private Sub cbProvince_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbProvince.Enter
        'Call using the TblValueListTableAdapter1 the table adapter - 
        'Call the Fill method but with the addition of text i.e. "Language"
        'The Fill method is customised to use the WHERE CLAUSE
        TblValueListTableAdapter1.FillByDescriptor(DsHCP1.tblValueList, "Province")
        'Use the DsHCP1 table tblValueList and then use the LING Method (i.e. Where...and is equal too)
        'Then populate the combo box with the above critera 
        Dim dt As DataTable = DsHCP1.tblValueList
        'Check that the DS Table is not empty - i.e. Nothing
        If Not dt Is Nothing Then
            With Me.cbProvince
                .DataSource = dt
                .ValueMember = "tValue"
                .DisplayMember = "tValue"
            End With
        Else
            cbProvince.Text = "Nothing in the array"
        End If
    End Sub

    Private Sub cbLanguage_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbLanguage.Validating
        Dim C As String

        If Me.cbLanguage.SelectedValue Is Nothing Then
            MandatoryField(sender)
            Exit Sub
        End If
        C = Me.cbLanguage.SelectedValue.ToString
        MandatoryField(sender)
        ' SelectedValue is read before the list is unbound, because clearing DataSource drops the
        ' selection.
        With Me.cbLanguage
            .DataSource = Nothing
            .ValueMember = Nothing
            .DisplayMember = Nothing
        End With
        Me.cbLanguage.Text = Trim(C)
    End Sub

    Private Sub cbPayMethod_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
    Handles cbPayMethod.Validating
        Dim C As String

        If Me.cbPayMethod.SelectedValue Is Nothing Then
            MandatoryField(sender)
            Exit Sub
        End If
        C = Me.cbPayMethod.SelectedValue.ToString
        MandatoryField(sender)
        With Me.cbPayMethod
            .DataSource = Nothing
            .ValueMember = Nothing
            .DisplayMember = Nothing
        End With
        Me.cbPayMethod.Text = Trim(C)
    End Sub

    Private Sub cbProvince_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
           Handles cbProvince.Validating
        Dim C As String

        If Me.cbProvince.SelectedValue Is Nothing Then
            MandatoryField(sender)
            Exit Sub
        End If
        C = Me.cbProvince.SelectedValue.ToString
        MandatoryField(sender)
        With Me.cbProvince
            .DataSource = Nothing
            .ValueMember = Nothing
            .DisplayMember = Nothing
        End With
        Me.cbProvince.Text = Trim(C)
    End Sub

    Public Function NullDateCheck(ByVal xDate As String) As Object
        If IsDate(xDate) Then
            If IsDBNull(CDate(xDate.ToString)) Then
                NullDateCheck = CDate("01/01/00")
            Else
                NullDateCheck = xDate
            End If
        Else
            NullDateCheck = CDate("01/01/00")
        End If
    End Function
    'This Proc should make all the text values read only....
    'Field is to be populated - it is read only to act as a safety measure
    Public Sub SetAllReadOnly(ByVal parent As Control)
        Dim c As Control
        For Each c In parent.Controls
            If c.GetType Is GetType(TextBox) Then
                DirectCast(c, TextBox).ReadOnly = True
            End If
            If c.GetType Is GetType(MaskedTextBox) Then
                DirectCast(c, MaskedTextBox).ReadOnly = True
            End If
            If c.GetType Is GetType(ComboBox) Then
                Dim y As New HCPdll.ReadOnlyComboProvider()
                y.SetReadOnly(c, True)
            End If
            If c.HasChildren Then
                SetAllReadOnly(c)
            End If
        Next
    End Sub
    'Same as above but put back into Edit mode
    Public Sub SetAllforEdit(ByVal parent As Control)
        Dim c As Control
        For Each c In parent.Controls
            If c.GetType Is GetType(TextBox) Then
                DirectCast(c, TextBox).ReadOnly = False
            End If
            If c.GetType Is GetType(MaskedTextBox) Then
                DirectCast(c, MaskedTextBox).ReadOnly = False
            End If
            If c.GetType Is GetType(ComboBox) Then
                ' Combos are put back to DropDown style with a white background and black text.
                DirectCast(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown
                DirectCast(c, ComboBox).BackColor = Color.White
                DirectCast(c, ComboBox).ForeColor = Color.Black
            End If

            If c.HasChildren Then
                SetAllforEdit(c)
            End If
        Next
    End Sub

    Private Sub ts_Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Quit.Click
        Me.Close()
    End Sub

    Private Sub ts_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Edit.Click
        'Allow the record to be edited
        'Place the Save paramenter on the toolstrip
        ts_SaveRecord.Visible = True
        ts_Edit.Visible = False
        SetAllforEdit(Me)
        'Check the record for the cb combo box and set accordingly
        Dim tVar As String = DsHCP1.Tables("tblMHCP").Rows(0).Item("FK_Values_Dicipline").ToString
        Dim c As Integer
        TblValueListTableAdapter1.FillOnlyHCP(DsHCP1.tblValueList)
        ' A copy of its own: the other value-list boxes refill DsHCP1.tblValueList while this one is bound.
        Dim dt As DataTable = DsHCP1.tblValueList.Copy()
        If Not dt Is Nothing Then
            With Me.cbType
                .DataSource = dt
                .ValueMember = "tDes1"
                .DisplayMember = "tPickList"
            End With
        End If
        c = -1
        For Each rec As DataRow In DsHCP1.tblValueList.Rows
            c = c + 1
            ' TDes1 finds column tDes1 because DataRow column lookup ignores case when only one
            ' column matches. If several rows match, the last one stays selected.
            If Trim(rec.Item("TDes1").ToString) = Trim(tVar) Then
                cbType.SelectedIndex = c
            End If
        Next

    End Sub

    Private Sub TabPage3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
    End Sub

    Private Sub Panel3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel3.Enter
        ' Neither handler reads e, so Nothing is passed.
        cbType_Validating(cbType, Nothing)
        tbSurname_Validating(tbSurname, Nothing)

    End Sub

    ''' <summary>
    ''' Selects every control on General Info to trigger their Validating handlers. It then flags
    ''' empty controls tagged "Man" in Panel3, Panel4, Panel7 and Panel2. It sets xErr but never
    ''' clears it.
    ''' </summary>
    Private Sub ValidateMandatoryItems()
        Dim MyCtrl As Control, tStr As String, xType As Type
        For Each MyCtrl In Me.TabPage1.Controls 'Me is considered to be the Contol Parent Object
            If MyCtrl.CanSelect Then
                ' Selecting each control moves focus, which fires the Validating handler of the
                ' control being left.
                MyCtrl.Select()
                xType = MyCtrl.GetType
            End If
        Next
        'Scan through the General Info controls 
        For Each myCtrl In Me.Panel3.Controls
            ' CanSelect is False for controls on a tab page that is not showing, so those fields
            ' are skipped unless their page is open. A control with no Tag never equals "Man".
            If myCtrl.CanSelect And myCtrl.Tag = "Man" Then
                tStr = myCtrl.GetType.ToString
                If tStr.Contains("TextBox") Then
                    If Len(myCtrl.Text) < 1 Then
                        ErrorProvider1.SetError(myCtrl, "Mandatory Field")
                        xErr = "Error"
                    End If
                ElseIf tStr.Contains("ComboBox") = True Then
                    If Len(myCtrl.Text) < 1 Then
                        ErrorProvider1.SetError(myCtrl, "Mandatory Field")
                        xErr = "Error"
                    End If
                End If
            End If
        Next
        'Scan through the General Info controls 
        For Each myCtrl In Me.Panel4.Controls
            If myCtrl.CanSelect And myCtrl.Tag = "Man" Then
                tStr = myCtrl.GetType.ToString
                ' A MaskedTextBox type name also contains "TextBox", so masked boxes take this
                ' branch. An empty date mask still reads "  /  /", so it passes this length test.
                If tStr.Contains("TextBox") Then
                    If Len(myCtrl.Text) < 1 Then
                        ErrorProvider1.SetError(myCtrl, "Mandatory Field")
                        xErr = "Error"
                    End If
                ElseIf tStr.Contains("ComboBox") Then
                    If Len(myCtrl.Text) < 1 Then
                        ErrorProvider1.SetError(myCtrl, "Mandatory Field")
                        xErr = "Error"
                    End If
                ElseIf tStr.Contains("MaskedTextBox") Then
                    If Len(myCtrl.Text) < 1 Then
                        ErrorProvider1.SetError(myCtrl, "Mandatory Field")
                        xErr = "Error"
                    End If
                End If
            End If
        Next

        'Scan through the Additional Information controls
        For Each myCtrl In Me.Panel7.Controls
            If myCtrl.CanSelect And myCtrl.Tag = "Man" Then
                tStr = myCtrl.GetType.ToString
                If tStr.Contains("TextBox") Then
                    If Len(myCtrl.Text) < 1 Then
                        ErrorProvider1.SetError(myCtrl, "Mandatory Field")
                        xErr = "Error"
                    End If
                ElseIf tStr.Contains("ComboBox") = True Then
                    If Len(myCtrl.Text) < 1 Then
                        ErrorProvider1.SetError(myCtrl, "Mandatory Field")
                        xErr = "Error"
                    End If
                End If
            End If
        Next

        'Scan through the Contact Info controls - 1/2 (Physical Address)
        For Each myCtrl In Me.Panel2.Controls
            If myCtrl.CanSelect And myCtrl.Tag = "Man" Then
                tStr = myCtrl.GetType.ToString
                If tStr.Contains("TextBox") Then
                    If Len(myCtrl.Text) < 1 Then
                        ErrorProvider1.SetError(myCtrl, "Mandatory Field")
                        xErr = "Error"
                    End If
                ElseIf tStr.Contains("ComboBox") = True Then
                    If Len(myCtrl.Text) < 1 Then
                        ErrorProvider1.SetError(myCtrl, "Mandatory Field")
                        xErr = "Error"
                    End If
                End If
            End If
        Next
    End Sub

End Class
