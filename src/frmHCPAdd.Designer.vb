<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHCPAdd
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHCPAdd))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.tbPracticeName = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.tbIDAddress = New System.Windows.Forms.TextBox
        Me.tbId = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.cbPayStatus = New System.Windows.Forms.ComboBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.cbLanguage = New System.Windows.Forms.ComboBox
        Me.cbPayMethod = New System.Windows.Forms.ComboBox
        Me.tbVATNo = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.cbType = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.tbCountry = New System.Windows.Forms.TextBox
        Me.mtbSusEndDate = New System.Windows.Forms.MaskedTextBox
        Me.mtbSusDate = New System.Windows.Forms.MaskedTextBox
        Me.mtbRegDate = New System.Windows.Forms.MaskedTextBox
        Me.mtbRegEndDate = New System.Windows.Forms.MaskedTextBox
        Me.cbProvince = New System.Windows.Forms.ComboBox
        Me.tbStatus = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label43 = New System.Windows.Forms.Label
        Me.tbPlanCode = New System.Windows.Forms.TextBox
        Me.cbIDType = New System.Windows.Forms.ComboBox
        Me.tbSAMDONo = New System.Windows.Forms.TextBox
        Me.tbIDNo = New System.Windows.Forms.TextBox
        Me.tbPartnerNo = New System.Windows.Forms.TextBox
        Me.tbPracticeNo = New System.Windows.Forms.TextBox
        Me.tbGroupPracticeNo = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbTitle = New System.Windows.Forms.TextBox
        Me.tbInnitials = New System.Windows.Forms.TextBox
        Me.tbSurname = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.tbAccountNo = New System.Windows.Forms.TextBox
        Me.tbBranchCode = New System.Windows.Forms.TextBox
        Me.tbBranchName = New System.Windows.Forms.TextBox
        Me.tbBankName = New System.Windows.Forms.TextBox
        Me.tbAcctHolder = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tbPosCode = New System.Windows.Forms.TextBox
        Me.tbPosAd4 = New System.Windows.Forms.TextBox
        Me.tbPosAd3 = New System.Windows.Forms.TextBox
        Me.tbPosAd2 = New System.Windows.Forms.TextBox
        Me.tbPosAd1 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.tbPhyPosCode = New System.Windows.Forms.TextBox
        Me.tbPhyAd4 = New System.Windows.Forms.TextBox
        Me.tbPhyAd3 = New System.Windows.Forms.TextBox
        Me.tbPhyAd2 = New System.Windows.Forms.TextBox
        Me.tbPhyAd1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.tbSkype = New System.Windows.Forms.TextBox
        Me.tbEmail = New System.Windows.Forms.TextBox
        Me.mtbCell = New System.Windows.Forms.MaskedTextBox
        Me.mtbFax = New System.Windows.Forms.MaskedTextBox
        Me.mtbTel = New System.Windows.Forms.MaskedTextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ts_Edit = New System.Windows.Forms.ToolStripMenuItem
        Me.ts_SaveRecord = New System.Windows.Forms.ToolStripMenuItem
        Me.ts_Quit = New System.Windows.Forms.ToolStripMenuItem
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TblMHCPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsHCP1 = New HCPdll.dsHCP
        Me.TblAddressBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblMHCPTableAdapter1 = New HCPdll.dsHCPTableAdapters.tblMHCPTableAdapter
        Me.TblValueListTableAdapter1 = New HCPdll.dsHCPTableAdapters.tblValueListTableAdapter
        Me.TblAddressTableAdapter1 = New HCPdll.dsHCPTableAdapters.tblAddressTableAdapter
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMHCPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsHCP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblAddressBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(1, 22)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(751, 556)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.MintCream
        Me.TabPage1.Controls.Add(Me.tbPracticeName)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.tbIDAddress)
        Me.TabPage1.Controls.Add(Me.tbId)
        Me.TabPage1.Controls.Add(Me.Label42)
        Me.TabPage1.Controls.Add(Me.Panel7)
        Me.TabPage1.Controls.Add(Me.cbType)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.tbTitle)
        Me.TabPage1.Controls.Add(Me.tbInnitials)
        Me.TabPage1.Controls.Add(Me.tbSurname)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(743, 530)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General Info"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'tbPracticeName
        '
        Me.tbPracticeName.AcceptsTab = True
        Me.tbPracticeName.BackColor = System.Drawing.Color.NavajoWhite
        Me.tbPracticeName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tPracticeName", True))
        Me.tbPracticeName.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPracticeName.ForeColor = System.Drawing.Color.DarkCyan
        Me.tbPracticeName.Location = New System.Drawing.Point(117, 42)
        Me.tbPracticeName.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPracticeName.Name = "tbPracticeName"
        Me.tbPracticeName.Size = New System.Drawing.Size(393, 28)
        Me.tbPracticeName.TabIndex = 77
        Me.tbPracticeName.Text = "Group Practice Name"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(2, 52)
        Me.Label48.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(109, 13)
        Me.Label48.TabIndex = 76
        Me.Label48.Text = "Group Practice Name"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tLUPDate", True))
        Me.TextBox2.Location = New System.Drawing.Point(191, 339)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(174, 20)
        Me.TextBox2.TabIndex = 75
        Me.TextBox2.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tLUPUser", True))
        Me.TextBox1.Location = New System.Drawing.Point(132, 339)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(40, 20)
        Me.TextBox1.TabIndex = 74
        Me.TextBox1.Visible = False
        '
        'tbIDAddress
        '
        Me.tbIDAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "FK_AddressID", True))
        Me.tbIDAddress.Location = New System.Drawing.Point(70, 339)
        Me.tbIDAddress.Margin = New System.Windows.Forms.Padding(2)
        Me.tbIDAddress.Name = "tbIDAddress"
        Me.tbIDAddress.Size = New System.Drawing.Size(40, 20)
        Me.tbIDAddress.TabIndex = 73
        Me.tbIDAddress.Visible = False
        '
        'tbId
        '
        Me.tbId.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "id", True))
        Me.tbId.Location = New System.Drawing.Point(16, 339)
        Me.tbId.Margin = New System.Windows.Forms.Padding(2)
        Me.tbId.Name = "tbId"
        Me.tbId.Size = New System.Drawing.Size(40, 20)
        Me.tbId.TabIndex = 72
        Me.tbId.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(485, 120)
        Me.Label42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(108, 13)
        Me.Label42.TabIndex = 71
        Me.Label42.Text = "Additional Information"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.cbPayStatus)
        Me.Panel7.Controls.Add(Me.Label44)
        Me.Panel7.Controls.Add(Me.cbLanguage)
        Me.Panel7.Controls.Add(Me.cbPayMethod)
        Me.Panel7.Controls.Add(Me.tbVATNo)
        Me.Panel7.Controls.Add(Me.Label45)
        Me.Panel7.Controls.Add(Me.Label46)
        Me.Panel7.Controls.Add(Me.Label47)
        Me.Panel7.Location = New System.Drawing.Point(488, 135)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(224, 147)
        Me.Panel7.TabIndex = 70
        '
        'cbPayStatus
        '
        Me.cbPayStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tPayStatus", True))
        Me.cbPayStatus.FormattingEnabled = True
        Me.cbPayStatus.Items.AddRange(New Object() {"", "Member", "Practice"})
        Me.cbPayStatus.Location = New System.Drawing.Point(131, 72)
        Me.cbPayStatus.Margin = New System.Windows.Forms.Padding(2)
        Me.cbPayStatus.Name = "cbPayStatus"
        Me.cbPayStatus.Size = New System.Drawing.Size(76, 21)
        Me.cbPayStatus.TabIndex = 75
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(2, 71)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(60, 13)
        Me.Label44.TabIndex = 74
        Me.Label44.Text = "Always pay"
        '
        'cbLanguage
        '
        Me.cbLanguage.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tLanguage", True))
        Me.cbLanguage.FormattingEnabled = True
        Me.cbLanguage.Location = New System.Drawing.Point(131, 47)
        Me.cbLanguage.Margin = New System.Windows.Forms.Padding(2)
        Me.cbLanguage.Name = "cbLanguage"
        Me.cbLanguage.Size = New System.Drawing.Size(76, 21)
        Me.cbLanguage.TabIndex = 73
        '
        'cbPayMethod
        '
        Me.cbPayMethod.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tPayMethod", True))
        Me.cbPayMethod.FormattingEnabled = True
        Me.cbPayMethod.Location = New System.Drawing.Point(131, 25)
        Me.cbPayMethod.Margin = New System.Windows.Forms.Padding(2)
        Me.cbPayMethod.Name = "cbPayMethod"
        Me.cbPayMethod.Size = New System.Drawing.Size(76, 21)
        Me.cbPayMethod.TabIndex = 72
        '
        'tbVATNo
        '
        Me.tbVATNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tVATNo", True))
        Me.tbVATNo.Location = New System.Drawing.Point(131, 6)
        Me.tbVATNo.Margin = New System.Windows.Forms.Padding(2)
        Me.tbVATNo.Name = "tbVATNo"
        Me.tbVATNo.Size = New System.Drawing.Size(76, 20)
        Me.tbVATNo.TabIndex = 71
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(1, 50)
        Me.Label45.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(55, 13)
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "Language"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(1, 29)
        Me.Label46.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(87, 13)
        Me.Label46.TabIndex = 1
        Me.Label46.Text = "Payment Method"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(1, 9)
        Me.Label47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(68, 13)
        Me.Label47.TabIndex = 60
        Me.Label47.Text = "VAT Number"
        '
        'cbType
        '
        Me.cbType.BackColor = System.Drawing.Color.NavajoWhite
        Me.cbType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "fk_Values_Dicipline", True))
        Me.cbType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbType.FormattingEnabled = True
        Me.cbType.Location = New System.Drawing.Point(529, 14)
        Me.cbType.Margin = New System.Windows.Forms.Padding(2)
        Me.cbType.Name = "cbType"
        Me.cbType.Size = New System.Drawing.Size(183, 21)
        Me.cbType.TabIndex = 4
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(248, 120)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(98, 13)
        Me.Label30.TabIndex = 55
        Me.Label30.Text = "Registration Details"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.tbCountry)
        Me.Panel4.Controls.Add(Me.mtbSusEndDate)
        Me.Panel4.Controls.Add(Me.mtbSusDate)
        Me.Panel4.Controls.Add(Me.mtbRegDate)
        Me.Panel4.Controls.Add(Me.mtbRegEndDate)
        Me.Panel4.Controls.Add(Me.cbProvince)
        Me.Panel4.Controls.Add(Me.tbStatus)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Controls.Add(Me.Label28)
        Me.Panel4.Controls.Add(Me.Label27)
        Me.Panel4.Controls.Add(Me.Label26)
        Me.Panel4.Controls.Add(Me.Label25)
        Me.Panel4.Controls.Add(Me.Label24)
        Me.Panel4.Controls.Add(Me.Label23)
        Me.Panel4.Location = New System.Drawing.Point(250, 135)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(234, 147)
        Me.Panel4.TabIndex = 20
        '
        'tbCountry
        '
        Me.tbCountry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tCountry", True))
        Me.tbCountry.Location = New System.Drawing.Point(66, 123)
        Me.tbCountry.Margin = New System.Windows.Forms.Padding(2)
        Me.tbCountry.Name = "tbCountry"
        Me.tbCountry.Size = New System.Drawing.Size(145, 20)
        Me.tbCountry.TabIndex = 27
        '
        'mtbSusEndDate
        '
        Me.mtbSusEndDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "DSusEndDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.mtbSusEndDate.Location = New System.Drawing.Point(135, 62)
        Me.mtbSusEndDate.Margin = New System.Windows.Forms.Padding(2)
        Me.mtbSusEndDate.Mask = "00/00/0000"
        Me.mtbSusEndDate.Name = "mtbSusEndDate"
        Me.mtbSusEndDate.Size = New System.Drawing.Size(70, 20)
        Me.mtbSusEndDate.TabIndex = 24
        '
        'mtbSusDate
        '
        Me.mtbSusDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "dSusStartDate", True))
        Me.mtbSusDate.Location = New System.Drawing.Point(135, 41)
        Me.mtbSusDate.Margin = New System.Windows.Forms.Padding(2)
        Me.mtbSusDate.Mask = "00/00/0000"
        Me.mtbSusDate.Name = "mtbSusDate"
        Me.mtbSusDate.Size = New System.Drawing.Size(70, 20)
        Me.mtbSusDate.TabIndex = 23
        '
        'mtbRegDate
        '
        Me.mtbRegDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "dRegStartDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.mtbRegDate.Location = New System.Drawing.Point(135, 2)
        Me.mtbRegDate.Margin = New System.Windows.Forms.Padding(2)
        Me.mtbRegDate.Mask = "00/00/0000"
        Me.mtbRegDate.Name = "mtbRegDate"
        Me.mtbRegDate.Size = New System.Drawing.Size(70, 20)
        Me.mtbRegDate.TabIndex = 21
        Me.mtbRegDate.Tag = "Man"
        '
        'mtbRegEndDate
        '
        Me.mtbRegEndDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "dRegEndDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.mtbRegEndDate.Location = New System.Drawing.Point(135, 21)
        Me.mtbRegEndDate.Margin = New System.Windows.Forms.Padding(2)
        Me.mtbRegEndDate.Mask = "00/00/0000"
        Me.mtbRegEndDate.Name = "mtbRegEndDate"
        Me.mtbRegEndDate.Size = New System.Drawing.Size(70, 20)
        Me.mtbRegEndDate.TabIndex = 22
        '
        'cbProvince
        '
        Me.cbProvince.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tProvince", True))
        Me.cbProvince.FormattingEnabled = True
        Me.cbProvince.Location = New System.Drawing.Point(66, 102)
        Me.cbProvince.Margin = New System.Windows.Forms.Padding(2)
        Me.cbProvince.Name = "cbProvince"
        Me.cbProvince.Size = New System.Drawing.Size(145, 21)
        Me.cbProvince.TabIndex = 26
        Me.cbProvince.Tag = "Man"
        '
        'tbStatus
        '
        Me.tbStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tStatus", True))
        Me.tbStatus.Location = New System.Drawing.Point(135, 82)
        Me.tbStatus.Margin = New System.Windows.Forms.Padding(2)
        Me.tbStatus.Name = "tbStatus"
        Me.tbStatus.Size = New System.Drawing.Size(70, 20)
        Me.tbStatus.TabIndex = 25
        Me.tbStatus.Tag = "Man"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(2, 125)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(43, 13)
        Me.Label29.TabIndex = 42
        Me.Label29.Text = "Country"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(2, 105)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(49, 13)
        Me.Label28.TabIndex = 41
        Me.Label28.Text = "Province"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(2, 84)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(37, 13)
        Me.Label27.TabIndex = 40
        Me.Label27.Text = "Status"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(2, 64)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(110, 13)
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "Suspension End Date"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(2, 44)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(113, 13)
        Me.Label25.TabIndex = 38
        Me.Label25.Text = "Suspension Start Date"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(2, 24)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(111, 13)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "Registration End Date"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(2, 5)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(89, 13)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "Registration Date"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 120)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 13)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "Registration"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label43)
        Me.Panel3.Controls.Add(Me.tbPlanCode)
        Me.Panel3.Controls.Add(Me.cbIDType)
        Me.Panel3.Controls.Add(Me.tbSAMDONo)
        Me.Panel3.Controls.Add(Me.tbIDNo)
        Me.Panel3.Controls.Add(Me.tbPartnerNo)
        Me.Panel3.Controls.Add(Me.tbPracticeNo)
        Me.Panel3.Controls.Add(Me.tbGroupPracticeNo)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Location = New System.Drawing.Point(13, 135)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(233, 147)
        Me.Panel3.TabIndex = 10
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(2, 127)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(28, 13)
        Me.Label43.TabIndex = 18
        Me.Label43.Text = "Plan"
        '
        'tbPlanCode
        '
        Me.tbPlanCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tPlanCode", True))
        Me.tbPlanCode.Location = New System.Drawing.Point(131, 125)
        Me.tbPlanCode.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPlanCode.Name = "tbPlanCode"
        Me.tbPlanCode.Size = New System.Drawing.Size(76, 20)
        Me.tbPlanCode.TabIndex = 17
        '
        'cbIDType
        '
        Me.cbIDType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tIDType", True))
        Me.cbIDType.FormattingEnabled = True
        Me.cbIDType.Items.AddRange(New Object() {"RSA Id", "RSA Passport", "Foreign Passport", "Other"})
        Me.cbIDType.Location = New System.Drawing.Point(131, 63)
        Me.cbIDType.Margin = New System.Windows.Forms.Padding(2)
        Me.cbIDType.Name = "cbIDType"
        Me.cbIDType.Size = New System.Drawing.Size(76, 21)
        Me.cbIDType.TabIndex = 14
        '
        'tbSAMDONo
        '
        Me.tbSAMDONo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "nSAMDONo", True))
        Me.tbSAMDONo.Location = New System.Drawing.Point(131, 104)
        Me.tbSAMDONo.Margin = New System.Windows.Forms.Padding(2)
        Me.tbSAMDONo.Name = "tbSAMDONo"
        Me.tbSAMDONo.Size = New System.Drawing.Size(76, 20)
        Me.tbSAMDONo.TabIndex = 16
        '
        'tbIDNo
        '
        Me.tbIDNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tID", True))
        Me.tbIDNo.Location = New System.Drawing.Point(131, 84)
        Me.tbIDNo.Margin = New System.Windows.Forms.Padding(2)
        Me.tbIDNo.Name = "tbIDNo"
        Me.tbIDNo.Size = New System.Drawing.Size(76, 20)
        Me.tbIDNo.TabIndex = 15
        '
        'tbPartnerNo
        '
        Me.tbPartnerNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "nPartnerNo", True))
        Me.tbPartnerNo.Location = New System.Drawing.Point(131, 44)
        Me.tbPartnerNo.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPartnerNo.Name = "tbPartnerNo"
        Me.tbPartnerNo.Size = New System.Drawing.Size(76, 20)
        Me.tbPartnerNo.TabIndex = 13
        '
        'tbPracticeNo
        '
        Me.tbPracticeNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "nPracNo", True))
        Me.tbPracticeNo.Location = New System.Drawing.Point(131, 24)
        Me.tbPracticeNo.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPracticeNo.Name = "tbPracticeNo"
        Me.tbPracticeNo.Size = New System.Drawing.Size(76, 20)
        Me.tbPracticeNo.TabIndex = 12
        Me.tbPracticeNo.Tag = "Man"
        '
        'tbGroupPracticeNo
        '
        Me.tbGroupPracticeNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "nGrpPracNo", True))
        Me.tbGroupPracticeNo.Location = New System.Drawing.Point(131, 4)
        Me.tbGroupPracticeNo.Margin = New System.Windows.Forms.Padding(2)
        Me.tbGroupPracticeNo.Name = "tbGroupPracticeNo"
        Me.tbGroupPracticeNo.Size = New System.Drawing.Size(76, 20)
        Me.tbGroupPracticeNo.TabIndex = 11
        Me.tbGroupPracticeNo.Tag = "Man"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(1, 110)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "SAMDO Number"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(1, 70)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "ID Type"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(1, 90)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "ID Number"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1, 50)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Partner Number"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1, 29)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Practice Number"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Group Practice Number"
        '
        'tbTitle
        '
        Me.tbTitle.BackColor = System.Drawing.Color.NavajoWhite
        Me.tbTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tTitle", True))
        Me.tbTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTitle.Location = New System.Drawing.Point(442, 6)
        Me.tbTitle.Margin = New System.Windows.Forms.Padding(2)
        Me.tbTitle.Name = "tbTitle"
        Me.tbTitle.Size = New System.Drawing.Size(68, 28)
        Me.tbTitle.TabIndex = 3
        Me.tbTitle.Text = "My Doctor Surname"
        '
        'tbInnitials
        '
        Me.tbInnitials.BackColor = System.Drawing.Color.NavajoWhite
        Me.tbInnitials.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tInitials", True))
        Me.tbInnitials.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbInnitials.Location = New System.Drawing.Point(328, 5)
        Me.tbInnitials.Margin = New System.Windows.Forms.Padding(2)
        Me.tbInnitials.Name = "tbInnitials"
        Me.tbInnitials.Size = New System.Drawing.Size(68, 28)
        Me.tbInnitials.TabIndex = 2
        Me.tbInnitials.Text = "His Initials"
        '
        'tbSurname
        '
        Me.tbSurname.AcceptsTab = True
        Me.tbSurname.BackColor = System.Drawing.Color.NavajoWhite
        Me.tbSurname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tSurname", True))
        Me.tbSurname.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSurname.ForeColor = System.Drawing.Color.DarkCyan
        Me.tbSurname.Location = New System.Drawing.Point(56, 5)
        Me.tbSurname.Margin = New System.Windows.Forms.Padding(2)
        Me.tbSurname.Name = "tbSurname"
        Me.tbSurname.Size = New System.Drawing.Size(230, 28)
        Me.tbSurname.TabIndex = 1
        Me.tbSurname.Text = "My Doctor Surname"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(412, 11)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(27, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Title"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(289, 11)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Initials"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(2, 11)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Surname"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.MintCream
        Me.TabPage2.Controls.Add(Me.Panel6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Size = New System.Drawing.Size(743, 530)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Bank Details"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.tbAccountNo)
        Me.Panel6.Controls.Add(Me.tbBranchCode)
        Me.Panel6.Controls.Add(Me.tbBranchName)
        Me.Panel6.Controls.Add(Me.tbBankName)
        Me.Panel6.Controls.Add(Me.tbAcctHolder)
        Me.Panel6.Controls.Add(Me.Label37)
        Me.Panel6.Controls.Add(Me.Label38)
        Me.Panel6.Controls.Add(Me.Label39)
        Me.Panel6.Controls.Add(Me.Label40)
        Me.Panel6.Controls.Add(Me.Label41)
        Me.Panel6.Location = New System.Drawing.Point(5, 52)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(418, 105)
        Me.Panel6.TabIndex = 31
        '
        'tbAccountNo
        '
        Me.tbAccountNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tBnkAccNo", True))
        Me.tbAccountNo.Location = New System.Drawing.Point(127, 83)
        Me.tbAccountNo.Margin = New System.Windows.Forms.Padding(2)
        Me.tbAccountNo.Name = "tbAccountNo"
        Me.tbAccountNo.Size = New System.Drawing.Size(158, 20)
        Me.tbAccountNo.TabIndex = 29
        '
        'tbBranchCode
        '
        Me.tbBranchCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tBnkBranchCode", True))
        Me.tbBranchCode.Location = New System.Drawing.Point(127, 63)
        Me.tbBranchCode.Margin = New System.Windows.Forms.Padding(2)
        Me.tbBranchCode.Name = "tbBranchCode"
        Me.tbBranchCode.Size = New System.Drawing.Size(204, 20)
        Me.tbBranchCode.TabIndex = 28
        '
        'tbBranchName
        '
        Me.tbBranchName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tBnkBranch", True))
        Me.tbBranchName.Location = New System.Drawing.Point(127, 44)
        Me.tbBranchName.Margin = New System.Windows.Forms.Padding(2)
        Me.tbBranchName.Name = "tbBranchName"
        Me.tbBranchName.Size = New System.Drawing.Size(204, 20)
        Me.tbBranchName.TabIndex = 27
        '
        'tbBankName
        '
        Me.tbBankName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tBank", True))
        Me.tbBankName.Location = New System.Drawing.Point(127, 24)
        Me.tbBankName.Margin = New System.Windows.Forms.Padding(2)
        Me.tbBankName.Name = "tbBankName"
        Me.tbBankName.Size = New System.Drawing.Size(204, 20)
        Me.tbBankName.TabIndex = 26
        '
        'tbAcctHolder
        '
        Me.tbAcctHolder.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tBnkAccName", True))
        Me.tbAcctHolder.Location = New System.Drawing.Point(127, 3)
        Me.tbAcctHolder.Margin = New System.Windows.Forms.Padding(2)
        Me.tbAcctHolder.Name = "tbAcctHolder"
        Me.tbAcctHolder.Size = New System.Drawing.Size(204, 20)
        Me.tbAcctHolder.TabIndex = 25
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(5, 87)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(87, 13)
        Me.Label37.TabIndex = 15
        Me.Label37.Text = "Account Number"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(5, 67)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(69, 13)
        Me.Label38.TabIndex = 14
        Me.Label38.Text = "Branch Code"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(5, 46)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(72, 13)
        Me.Label39.TabIndex = 13
        Me.Label39.Text = "Branch Name"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(5, 26)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 13)
        Me.Label40.TabIndex = 12
        Me.Label40.Text = "Bank"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(5, 6)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(109, 13)
        Me.Label41.TabIndex = 11
        Me.Label41.Text = "Bank Account Holder"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Azure
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.CheckBox1)
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.Panel2)
        Me.TabPage3.Controls.Add(Me.Panel5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Size = New System.Drawing.Size(743, 530)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Contact Information"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(422, 20)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(79, 13)
        Me.Label36.TabIndex = 69
        Me.Label36.Text = "Contact Details"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(23, 176)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(77, 13)
        Me.Label21.TabIndex = 62
        Me.Label21.Text = "Postal Address"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(26, 145)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(150, 17)
        Me.CheckBox1.TabIndex = 61
        Me.CheckBox1.Text = "Same as Physical Address"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.tbPosCode)
        Me.Panel1.Controls.Add(Me.tbPosAd4)
        Me.Panel1.Controls.Add(Me.tbPosAd3)
        Me.Panel1.Controls.Add(Me.tbPosAd2)
        Me.Panel1.Controls.Add(Me.tbPosAd1)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Location = New System.Drawing.Point(26, 192)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(305, 107)
        Me.Panel1.TabIndex = 51
        '
        'tbPosCode
        '
        Me.tbPosCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAddressBindingSource, "tPosCode", True))
        Me.tbPosCode.Location = New System.Drawing.Point(94, 84)
        Me.tbPosCode.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPosCode.Name = "tbPosCode"
        Me.tbPosCode.Size = New System.Drawing.Size(60, 20)
        Me.tbPosCode.TabIndex = 58
        '
        'tbPosAd4
        '
        Me.tbPosAd4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAddressBindingSource, "tPosAd4", True))
        Me.tbPosAd4.Location = New System.Drawing.Point(94, 64)
        Me.tbPosAd4.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPosAd4.Name = "tbPosAd4"
        Me.tbPosAd4.Size = New System.Drawing.Size(204, 20)
        Me.tbPosAd4.TabIndex = 57
        '
        'tbPosAd3
        '
        Me.tbPosAd3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAddressBindingSource, "tPosAd3", True))
        Me.tbPosAd3.Location = New System.Drawing.Point(94, 44)
        Me.tbPosAd3.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPosAd3.Name = "tbPosAd3"
        Me.tbPosAd3.Size = New System.Drawing.Size(204, 20)
        Me.tbPosAd3.TabIndex = 56
        '
        'tbPosAd2
        '
        Me.tbPosAd2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAddressBindingSource, "tPosAd2", True))
        Me.tbPosAd2.Location = New System.Drawing.Point(94, 24)
        Me.tbPosAd2.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPosAd2.Name = "tbPosAd2"
        Me.tbPosAd2.Size = New System.Drawing.Size(204, 20)
        Me.tbPosAd2.TabIndex = 52
        '
        'tbPosAd1
        '
        Me.tbPosAd1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAddressBindingSource, "tPosAd1", True))
        Me.tbPosAd1.Location = New System.Drawing.Point(94, 3)
        Me.tbPosAd1.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPosAd1.Name = "tbPosAd1"
        Me.tbPosAd1.Size = New System.Drawing.Size(204, 20)
        Me.tbPosAd1.TabIndex = 51
        Me.tbPosAd1.Tag = "Man"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(5, 87)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 13)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Postal Code"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(5, 67)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 13)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Address Line 4"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(5, 46)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 13)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Address Line 3"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(5, 26)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Address Line 2"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(5, 6)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 13)
        Me.Label12.TabIndex = 50
        Me.Label12.Text = "Address Line 1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(23, 20)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(87, 13)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "Physical Address"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.tbPhyPosCode)
        Me.Panel2.Controls.Add(Me.tbPhyAd4)
        Me.Panel2.Controls.Add(Me.tbPhyAd3)
        Me.Panel2.Controls.Add(Me.tbPhyAd2)
        Me.Panel2.Controls.Add(Me.tbPhyAd1)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Location = New System.Drawing.Point(26, 35)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(305, 107)
        Me.Panel2.TabIndex = 41
        '
        'tbPhyPosCode
        '
        Me.tbPhyPosCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAddressBindingSource, "tPhPosCode", True))
        Me.tbPhyPosCode.Location = New System.Drawing.Point(94, 84)
        Me.tbPhyPosCode.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPhyPosCode.Name = "tbPhyPosCode"
        Me.tbPhyPosCode.Size = New System.Drawing.Size(60, 20)
        Me.tbPhyPosCode.TabIndex = 45
        '
        'tbPhyAd4
        '
        Me.tbPhyAd4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAddressBindingSource, "tPhAd4", True))
        Me.tbPhyAd4.Location = New System.Drawing.Point(94, 64)
        Me.tbPhyAd4.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPhyAd4.Name = "tbPhyAd4"
        Me.tbPhyAd4.Size = New System.Drawing.Size(204, 20)
        Me.tbPhyAd4.TabIndex = 44
        '
        'tbPhyAd3
        '
        Me.tbPhyAd3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAddressBindingSource, "tPhAd3", True))
        Me.tbPhyAd3.Location = New System.Drawing.Point(94, 44)
        Me.tbPhyAd3.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPhyAd3.Name = "tbPhyAd3"
        Me.tbPhyAd3.Size = New System.Drawing.Size(204, 20)
        Me.tbPhyAd3.TabIndex = 43
        '
        'tbPhyAd2
        '
        Me.tbPhyAd2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAddressBindingSource, "tPhAd2", True))
        Me.tbPhyAd2.Location = New System.Drawing.Point(94, 24)
        Me.tbPhyAd2.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPhyAd2.Name = "tbPhyAd2"
        Me.tbPhyAd2.Size = New System.Drawing.Size(204, 20)
        Me.tbPhyAd2.TabIndex = 42
        '
        'tbPhyAd1
        '
        Me.tbPhyAd1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAddressBindingSource, "tPhAd1", True))
        Me.tbPhyAd1.Location = New System.Drawing.Point(94, 3)
        Me.tbPhyAd1.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPhyAd1.Name = "tbPhyAd1"
        Me.tbPhyAd1.Size = New System.Drawing.Size(204, 20)
        Me.tbPhyAd1.TabIndex = 41
        Me.tbPhyAd1.Tag = "Man"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(5, 87)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Postal Code"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 67)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Address Line 4"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(5, 46)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(77, 13)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Address Line 3"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(5, 26)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 13)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Address Line 2"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(5, 6)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 13)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "Address Line 1"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.tbSkype)
        Me.Panel5.Controls.Add(Me.tbEmail)
        Me.Panel5.Controls.Add(Me.mtbCell)
        Me.Panel5.Controls.Add(Me.mtbFax)
        Me.Panel5.Controls.Add(Me.mtbTel)
        Me.Panel5.Controls.Add(Me.Label35)
        Me.Panel5.Controls.Add(Me.Label34)
        Me.Panel5.Controls.Add(Me.Label33)
        Me.Panel5.Controls.Add(Me.Label32)
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Location = New System.Drawing.Point(424, 35)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(206, 117)
        Me.Panel5.TabIndex = 31
        '
        'tbSkype
        '
        Me.tbSkype.Location = New System.Drawing.Point(63, 87)
        Me.tbSkype.Margin = New System.Windows.Forms.Padding(2)
        Me.tbSkype.Name = "tbSkype"
        Me.tbSkype.Size = New System.Drawing.Size(131, 20)
        Me.tbSkype.TabIndex = 35
        '
        'tbEmail
        '
        Me.tbEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAddressBindingSource, "tEmail", True))
        Me.tbEmail.Location = New System.Drawing.Point(63, 67)
        Me.tbEmail.Margin = New System.Windows.Forms.Padding(2)
        Me.tbEmail.Name = "tbEmail"
        Me.tbEmail.Size = New System.Drawing.Size(131, 20)
        Me.tbEmail.TabIndex = 34
        '
        'mtbCell
        '
        Me.mtbCell.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAddressBindingSource, "tCelNo", True))
        Me.mtbCell.Location = New System.Drawing.Point(63, 46)
        Me.mtbCell.Margin = New System.Windows.Forms.Padding(2)
        Me.mtbCell.Mask = "(999) 000-0000"
        Me.mtbCell.Name = "mtbCell"
        Me.mtbCell.Size = New System.Drawing.Size(72, 20)
        Me.mtbCell.TabIndex = 33
        '
        'mtbFax
        '
        Me.mtbFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAddressBindingSource, "tFaxNo", True))
        Me.mtbFax.Location = New System.Drawing.Point(63, 26)
        Me.mtbFax.Margin = New System.Windows.Forms.Padding(2)
        Me.mtbFax.Mask = "(999) 000-0000"
        Me.mtbFax.Name = "mtbFax"
        Me.mtbFax.Size = New System.Drawing.Size(72, 20)
        Me.mtbFax.TabIndex = 32
        '
        'mtbTel
        '
        Me.mtbTel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAddressBindingSource, "tTelNo", True))
        Me.mtbTel.Location = New System.Drawing.Point(63, 6)
        Me.mtbTel.Margin = New System.Windows.Forms.Padding(2)
        Me.mtbTel.Mask = "(999) 000-0000"
        Me.mtbTel.Name = "mtbTel"
        Me.mtbTel.Size = New System.Drawing.Size(72, 20)
        Me.mtbTel.TabIndex = 31
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(2, 89)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(37, 13)
        Me.Label35.TabIndex = 60
        Me.Label35.Text = "Skype"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(2, 69)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(32, 13)
        Me.Label34.TabIndex = 59
        Me.Label34.Text = "Email"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(2, 49)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 13)
        Me.Label33.TabIndex = 58
        Me.Label33.Text = "Cell"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(2, 28)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(27, 13)
        Me.Label32.TabIndex = 57
        Me.Label32.Text = "Fax "
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(2, 8)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(58, 13)
        Me.Label31.TabIndex = 56
        Me.Label31.Text = "Telephone"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_Edit, Me.ts_SaveRecord, Me.ts_Quit})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(760, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ts_Edit
        '
        Me.ts_Edit.Image = CType(resources.GetObject("ts_Edit.Image"), System.Drawing.Image)
        Me.ts_Edit.Name = "ts_Edit"
        Me.ts_Edit.Size = New System.Drawing.Size(95, 20)
        Me.ts_Edit.Text = "Edit Record"
        Me.ts_Edit.Visible = False
        '
        'ts_SaveRecord
        '
        Me.ts_SaveRecord.Image = CType(resources.GetObject("ts_SaveRecord.Image"), System.Drawing.Image)
        Me.ts_SaveRecord.Name = "ts_SaveRecord"
        Me.ts_SaveRecord.Size = New System.Drawing.Size(99, 20)
        Me.ts_SaveRecord.Text = "Save Record"
        '
        'ts_Quit
        '
        Me.ts_Quit.Image = CType(resources.GetObject("ts_Quit.Image"), System.Drawing.Image)
        Me.ts_Quit.Name = "ts_Quit"
        Me.ts_Quit.Size = New System.Drawing.Size(58, 20)
        Me.ts_Quit.Text = "Quit"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'TblMHCPBindingSource
        '
        Me.TblMHCPBindingSource.DataMember = "tblMHCP"
        Me.TblMHCPBindingSource.DataSource = Me.DsHCP1
        '
        'DsHCP1
        '
        Me.DsHCP1.DataSetName = "dsHCP"
        Me.DsHCP1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblAddressBindingSource
        '
        Me.TblAddressBindingSource.DataMember = "tblAddress"
        Me.TblAddressBindingSource.DataSource = Me.DsHCP1
        '
        'TblMHCPTableAdapter1
        '
        Me.TblMHCPTableAdapter1.ClearBeforeFill = True
        '
        'TblValueListTableAdapter1
        '
        Me.TblValueListTableAdapter1.ClearBeforeFill = True
        '
        'TblAddressTableAdapter1
        '
        Me.TblAddressTableAdapter1.ClearBeforeFill = True
        '
        'frmHCPAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(760, 414)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmHCPAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "EMED - HCP, Add New Practitioner"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMHCPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsHCP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblAddressBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbSurname As System.Windows.Forms.TextBox
    Friend WithEvents cbIDType As System.Windows.Forms.ComboBox
    Friend WithEvents tbSAMDONo As System.Windows.Forms.TextBox
    Friend WithEvents tbIDNo As System.Windows.Forms.TextBox
    Friend WithEvents tbPartnerNo As System.Windows.Forms.TextBox
    Friend WithEvents tbPracticeNo As System.Windows.Forms.TextBox
    Friend WithEvents tbGroupPracticeNo As System.Windows.Forms.TextBox
    Friend WithEvents tbTitle As System.Windows.Forms.TextBox
    Friend WithEvents tbInnitials As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents mtbSusEndDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtbSusDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtbRegEndDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cbProvince As System.Windows.Forms.ComboBox
    Friend WithEvents tbStatus As System.Windows.Forms.TextBox
    Friend WithEvents mtbRegDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cbType As System.Windows.Forms.ComboBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents tbAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents tbBranchCode As System.Windows.Forms.TextBox
    Friend WithEvents tbBranchName As System.Windows.Forms.TextBox
    Friend WithEvents tbBankName As System.Windows.Forms.TextBox
    Friend WithEvents tbAcctHolder As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents cbLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents cbPayMethod As System.Windows.Forms.ComboBox
    Friend WithEvents tbVATNo As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents tbCountry As System.Windows.Forms.TextBox
    Friend WithEvents TblMHCPTableAdapter1 As HCPdll.dsHCPTableAdapters.tblMHCPTableAdapter
    Friend WithEvents ts_SaveRecord As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents TblValueListTableAdapter1 As HCPdll.dsHCPTableAdapters.tblValueListTableAdapter
    Friend WithEvents DsHCP1 As HCPdll.dsHCP
    Friend WithEvents TblAddressTableAdapter1 As HCPdll.dsHCPTableAdapters.tblAddressTableAdapter
    Friend WithEvents ts_Quit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_Edit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tbIDAddress As System.Windows.Forms.TextBox
    Friend WithEvents tbId As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents tbPlanCode As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tbPosCode As System.Windows.Forms.TextBox
    Friend WithEvents tbPosAd4 As System.Windows.Forms.TextBox
    Friend WithEvents tbPosAd3 As System.Windows.Forms.TextBox
    Friend WithEvents tbPosAd2 As System.Windows.Forms.TextBox
    Friend WithEvents tbPosAd1 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents tbPhyPosCode As System.Windows.Forms.TextBox
    Friend WithEvents tbPhyAd4 As System.Windows.Forms.TextBox
    Friend WithEvents tbPhyAd3 As System.Windows.Forms.TextBox
    Friend WithEvents tbPhyAd2 As System.Windows.Forms.TextBox
    Friend WithEvents tbPhyAd1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents tbSkype As System.Windows.Forms.TextBox
    Friend WithEvents tbEmail As System.Windows.Forms.TextBox
    Friend WithEvents mtbCell As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtbFax As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtbTel As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TblMHCPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblAddressBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents cbPayStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents tbPracticeName As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
End Class
