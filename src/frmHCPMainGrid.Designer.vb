<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHCPMainGrid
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHCPMainGrid))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmView = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsHCP = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsHCP = New HCPdll.dsHCP()
        Me.HCPMenu = New System.Windows.Forms.MenuStrip()
        Me.MaintenanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_AddNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_ViewOld = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_sort = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_Refresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_Excell = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_Quit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_Maintenance = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ShowAllLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FilterStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ts_Add = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_view = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.LstViewHCPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LstViewHCPTableAdapter = New HCPdll.dsHCPTableAdapters.lstViewHCPTableAdapter()
        Me.TblAddressTableAdapter1 = New HCPdll.dsHCPTableAdapters.tblAddressTableAdapter()
        Me.TblMHCPTableAdapter1 = New HCPdll.dsHCPTableAdapters.tblMHCPTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.IdDataGridViewTextBoxColumn = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        Me.fk_Values_Dicipline = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        Me.FK_AddressID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DisplayName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nPracNo = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        Me.NGrpPracNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NPartnerNoDataGridViewTextBoxColumn = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        Me.NSAMDONoDataGridViewTextBoxColumn = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        Me.TSurnameDataGridViewTextBoxColumn = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        Me.TTitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TInitialsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TIDTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DRegStartDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DRegEndDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DSusStartDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TStatusDataGridViewTextBoxColumn = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.bsHCP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsHCP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HCPMenu.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.LstViewHCPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.MintCream
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.fk_Values_Dicipline, Me.FK_AddressID, Me.DisplayName, Me.nPracNo, Me.NGrpPracNoDataGridViewTextBoxColumn, Me.NPartnerNoDataGridViewTextBoxColumn, Me.NSAMDONoDataGridViewTextBoxColumn, Me.TSurnameDataGridViewTextBoxColumn, Me.TTitleDataGridViewTextBoxColumn, Me.TInitialsDataGridViewTextBoxColumn, Me.TIDTypeDataGridViewTextBoxColumn, Me.TIDDataGridViewTextBoxColumn, Me.DRegStartDateDataGridViewTextBoxColumn, Me.DRegEndDateDataGridViewTextBoxColumn, Me.DSusStartDateDataGridViewTextBoxColumn, Me.TStatusDataGridViewTextBoxColumn})
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.DataSource = Me.bsHCP
        Me.DataGridView1.Location = New System.Drawing.Point(0, 81)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(1007, 536)
        Me.DataGridView1.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmView, Me.cmDelete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(165, 48)
        '
        'cmView
        '
        Me.cmView.Image = CType(resources.GetObject("cmView.Image"), System.Drawing.Image)
        Me.cmView.Name = "cmView"
        Me.cmView.Size = New System.Drawing.Size(164, 22)
        Me.cmView.Text = "View/Edit Record"
        '
        'cmDelete
        '
        Me.cmDelete.Image = CType(resources.GetObject("cmDelete.Image"), System.Drawing.Image)
        Me.cmDelete.Name = "cmDelete"
        Me.cmDelete.Size = New System.Drawing.Size(164, 22)
        Me.cmDelete.Text = "Delete Record"
        '
        'bsHCP
        '
        Me.bsHCP.DataMember = "tblMHCP"
        Me.bsHCP.DataSource = Me.DsHCP
        '
        'DsHCP
        '
        Me.DsHCP.DataSetName = "dsHCP"
        Me.DsHCP.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HCPMenu
        '
        Me.HCPMenu.AllowMerge = False
        Me.HCPMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MaintenanceToolStripMenuItem, Me.ts_Refresh, Me.ts_Excell, Me.ts_Quit})
        Me.HCPMenu.Location = New System.Drawing.Point(0, 0)
        Me.HCPMenu.Name = "HCPMenu"
        Me.HCPMenu.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.HCPMenu.Size = New System.Drawing.Size(963, 24)
        Me.HCPMenu.TabIndex = 1
        Me.HCPMenu.Text = "HCPMenu"
        '
        'MaintenanceToolStripMenuItem
        '
        Me.MaintenanceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_AddNew, Me.ts_ViewOld, Me.ts_sort})
        Me.MaintenanceToolStripMenuItem.Image = CType(resources.GetObject("MaintenanceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MaintenanceToolStripMenuItem.Name = "MaintenanceToolStripMenuItem"
        Me.MaintenanceToolStripMenuItem.Size = New System.Drawing.Size(104, 20)
        Me.MaintenanceToolStripMenuItem.Text = "Maintenance"
        '
        'ts_AddNew
        '
        Me.ts_AddNew.Image = CType(resources.GetObject("ts_AddNew.Image"), System.Drawing.Image)
        Me.ts_AddNew.Name = "ts_AddNew"
        Me.ts_AddNew.Size = New System.Drawing.Size(198, 22)
        Me.ts_AddNew.Text = "Add new HCP"
        '
        'ts_ViewOld
        '
        Me.ts_ViewOld.Image = CType(resources.GetObject("ts_ViewOld.Image"), System.Drawing.Image)
        Me.ts_ViewOld.Name = "ts_ViewOld"
        Me.ts_ViewOld.Size = New System.Drawing.Size(198, 22)
        Me.ts_ViewOld.Text = "View / Edit HCP"
        '
        'ts_sort
        '
        Me.ts_sort.Name = "ts_sort"
        Me.ts_sort.Size = New System.Drawing.Size(198, 22)
        Me.ts_sort.Text = "Sort Grid Alphabetically"
        '
        'ts_Refresh
        '
        Me.ts_Refresh.Image = CType(resources.GetObject("ts_Refresh.Image"), System.Drawing.Image)
        Me.ts_Refresh.Name = "ts_Refresh"
        Me.ts_Refresh.Size = New System.Drawing.Size(99, 20)
        Me.ts_Refresh.Text = "Refresh Grid"
        '
        'ts_Excell
        '
        Me.ts_Excell.Image = CType(resources.GetObject("ts_Excell.Image"), System.Drawing.Image)
        Me.ts_Excell.Name = "ts_Excell"
        Me.ts_Excell.Size = New System.Drawing.Size(114, 20)
        Me.ts_Excell.Text = "Export to Excell"
        '
        'ts_Quit
        '
        Me.ts_Quit.Image = CType(resources.GetObject("ts_Quit.Image"), System.Drawing.Image)
        Me.ts_Quit.Name = "ts_Quit"
        Me.ts_Quit.Size = New System.Drawing.Size(58, 20)
        Me.ts_Quit.Text = "Quit"
        '
        'ts_Maintenance
        '
        Me.ts_Maintenance.Image = CType(resources.GetObject("ts_Maintenance.Image"), System.Drawing.Image)
        Me.ts_Maintenance.Name = "ts_Maintenance"
        Me.ts_Maintenance.Size = New System.Drawing.Size(118, 22)
        Me.ts_Maintenance.Text = "Maintenance"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowAllLabel, Me.FilterStatusLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 619)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 10, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(963, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ShowAllLabel
        '
        Me.ShowAllLabel.Name = "ShowAllLabel"
        Me.ShowAllLabel.Size = New System.Drawing.Size(0, 17)
        Me.ShowAllLabel.Text = "Show All"
        '
        'FilterStatusLabel
        '
        Me.FilterStatusLabel.Name = "FilterStatusLabel"
        Me.FilterStatusLabel.Size = New System.Drawing.Size(0, 17)
        '
        'ts_Add
        '
        Me.ts_Add.Image = CType(resources.GetObject("ts_Add.Image"), System.Drawing.Image)
        Me.ts_Add.Name = "ts_Add"
        Me.ts_Add.Size = New System.Drawing.Size(191, 22)
        Me.ts_Add.Text = "Add New HCP"
        '
        'ts_view
        '
        Me.ts_view.Image = CType(resources.GetObject("ts_view.Image"), System.Drawing.Image)
        Me.ts_view.Name = "ts_view"
        Me.ts_view.Size = New System.Drawing.Size(191, 22)
        Me.ts_view.Text = "View / Edit HCP"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(190, 24)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(76, 20)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(286, 24)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(76, 20)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Visible = False
        '
        'LstViewHCPBindingSource
        '
        Me.LstViewHCPBindingSource.DataMember = "lstViewHCP"
        Me.LstViewHCPBindingSource.DataSource = Me.DsHCP
        '
        'LstViewHCPTableAdapter
        '
        Me.LstViewHCPTableAdapter.ClearBeforeFill = True
        '
        'TblAddressTableAdapter1
        '
        Me.TblAddressTableAdapter1.ClearBeforeFill = True
        '
        'TblMHCPTableAdapter1
        '
        Me.TblMHCPTableAdapter1.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Go to specific practice no"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(171, 48)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(95, 20)
        Me.TextBox3.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(283, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Tab to move to practice"
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'fk_Values_Dicipline
        '
        Me.fk_Values_Dicipline.DataPropertyName = "fk_Values_Dicipline"
        Me.fk_Values_Dicipline.HeaderText = "Practice Type"
        Me.fk_Values_Dicipline.Name = "fk_Values_Dicipline"
        Me.fk_Values_Dicipline.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'FK_AddressID
        '
        Me.FK_AddressID.DataPropertyName = "FK_AddressID"
        Me.FK_AddressID.HeaderText = "FK_AddressID"
        Me.FK_AddressID.Name = "FK_AddressID"
        Me.FK_AddressID.Visible = False
        '
        'DisplayName
        '
        Me.DisplayName.DataPropertyName = "tPracticeName"
        Me.DisplayName.HeaderText = "Practice / Surname"
        Me.DisplayName.Name = "DisplayName"
        '
        'nPracNo
        '
        Me.nPracNo.DataPropertyName = "nPracNo"
        Me.nPracNo.HeaderText = "Practice No"
        Me.nPracNo.Name = "nPracNo"
        Me.nPracNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'NGrpPracNoDataGridViewTextBoxColumn
        '
        Me.NGrpPracNoDataGridViewTextBoxColumn.DataPropertyName = "nGrpPracNo"
        Me.NGrpPracNoDataGridViewTextBoxColumn.HeaderText = "nGrpPracNo"
        Me.NGrpPracNoDataGridViewTextBoxColumn.Name = "NGrpPracNoDataGridViewTextBoxColumn"
        Me.NGrpPracNoDataGridViewTextBoxColumn.Visible = False
        '
        'NPartnerNoDataGridViewTextBoxColumn
        '
        Me.NPartnerNoDataGridViewTextBoxColumn.DataPropertyName = "nPartnerNo"
        Me.NPartnerNoDataGridViewTextBoxColumn.HeaderText = "Partner No"
        Me.NPartnerNoDataGridViewTextBoxColumn.Name = "NPartnerNoDataGridViewTextBoxColumn"
        Me.NPartnerNoDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'NSAMDONoDataGridViewTextBoxColumn
        '
        Me.NSAMDONoDataGridViewTextBoxColumn.DataPropertyName = "nSAMDONo"
        Me.NSAMDONoDataGridViewTextBoxColumn.HeaderText = "SAMDO No"
        Me.NSAMDONoDataGridViewTextBoxColumn.Name = "NSAMDONoDataGridViewTextBoxColumn"
        Me.NSAMDONoDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'TSurnameDataGridViewTextBoxColumn
        '
        Me.TSurnameDataGridViewTextBoxColumn.DataPropertyName = "tSurname"
        Me.TSurnameDataGridViewTextBoxColumn.HeaderText = "Surname"
        Me.TSurnameDataGridViewTextBoxColumn.Name = "TSurnameDataGridViewTextBoxColumn"
        Me.TSurnameDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'TTitleDataGridViewTextBoxColumn
        '
        Me.TTitleDataGridViewTextBoxColumn.DataPropertyName = "tTitle"
        Me.TTitleDataGridViewTextBoxColumn.HeaderText = "Title"
        Me.TTitleDataGridViewTextBoxColumn.Name = "TTitleDataGridViewTextBoxColumn"
        '
        'TInitialsDataGridViewTextBoxColumn
        '
        Me.TInitialsDataGridViewTextBoxColumn.DataPropertyName = "tInitials"
        Me.TInitialsDataGridViewTextBoxColumn.HeaderText = "Initials"
        Me.TInitialsDataGridViewTextBoxColumn.Name = "TInitialsDataGridViewTextBoxColumn"
        '
        'TIDTypeDataGridViewTextBoxColumn
        '
        Me.TIDTypeDataGridViewTextBoxColumn.DataPropertyName = "tIDType"
        Me.TIDTypeDataGridViewTextBoxColumn.HeaderText = "IDType"
        Me.TIDTypeDataGridViewTextBoxColumn.Name = "TIDTypeDataGridViewTextBoxColumn"
        '
        'TIDDataGridViewTextBoxColumn
        '
        Me.TIDDataGridViewTextBoxColumn.DataPropertyName = "tID"
        Me.TIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.TIDDataGridViewTextBoxColumn.Name = "TIDDataGridViewTextBoxColumn"
        '
        'DRegStartDateDataGridViewTextBoxColumn
        '
        Me.DRegStartDateDataGridViewTextBoxColumn.DataPropertyName = "dRegStartDate"
        Me.DRegStartDateDataGridViewTextBoxColumn.HeaderText = "Reg Date"
        Me.DRegStartDateDataGridViewTextBoxColumn.Name = "DRegStartDateDataGridViewTextBoxColumn"
        '
        'DRegEndDateDataGridViewTextBoxColumn
        '
        Me.DRegEndDateDataGridViewTextBoxColumn.DataPropertyName = "dRegEndDate"
        Me.DRegEndDateDataGridViewTextBoxColumn.HeaderText = "Reg End"
        Me.DRegEndDateDataGridViewTextBoxColumn.Name = "DRegEndDateDataGridViewTextBoxColumn"
        '
        'DSusStartDateDataGridViewTextBoxColumn
        '
        Me.DSusStartDateDataGridViewTextBoxColumn.DataPropertyName = "dSusStartDate"
        Me.DSusStartDateDataGridViewTextBoxColumn.HeaderText = "Suspended From"
        Me.DSusStartDateDataGridViewTextBoxColumn.Name = "DSusStartDateDataGridViewTextBoxColumn"
        '
        'TStatusDataGridViewTextBoxColumn
        '
        Me.TStatusDataGridViewTextBoxColumn.DataPropertyName = "tStatus"
        Me.TStatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.TStatusDataGridViewTextBoxColumn.Name = "TStatusDataGridViewTextBoxColumn"
        Me.TStatusDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'frmHCPMainGrid
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(963, 641)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.HCPMenu)
        Me.MainMenuStrip = Me.HCPMenu
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmHCPMainGrid"
        Me.Text = "HCP Main Grid"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.bsHCP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsHCP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HCPMenu.ResumeLayout(False)
        Me.HCPMenu.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.LstViewHCPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DsHCP As HCPdll.dsHCP
    Friend WithEvents LstViewHCPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LstViewHCPTableAdapter As HCPdll.dsHCPTableAdapters.lstViewHCPTableAdapter
    Friend WithEvents HCPMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ShowAllLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FilterStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ts_Maintenance As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_Excell As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_Add As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_view As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_Quit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaintenanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_AddNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_ViewOld As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_Refresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TblAddressTableAdapter1 As HCPdll.dsHCPTableAdapters.tblAddressTableAdapter
    Friend WithEvents TblMHCPTableAdapter1 As HCPdll.dsHCPTableAdapters.tblMHCPTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents bsHCP As System.Windows.Forms.BindingSource
    Friend WithEvents ts_sort As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents IdDataGridViewTextBoxColumn As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
    Friend WithEvents fk_Values_Dicipline As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
    Friend WithEvents FK_AddressID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DisplayName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nPracNo As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
    Friend WithEvents NGrpPracNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NPartnerNoDataGridViewTextBoxColumn As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
    Friend WithEvents NSAMDONoDataGridViewTextBoxColumn As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
    Friend WithEvents TSurnameDataGridViewTextBoxColumn As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
    Friend WithEvents TTitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TInitialsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIDTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DRegStartDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DRegEndDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DSusStartDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TStatusDataGridViewTextBoxColumn As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn

End Class
