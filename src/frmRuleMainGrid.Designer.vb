Partial Class frmRuleMainGrid
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TbClaimMaxLabel As System.Windows.Forms.Label
        Dim TbItemMaxLabel As System.Windows.Forms.Label
        Dim TbDepMaxLabel As System.Windows.Forms.Label
        Dim TbLevyPercentageLabel As System.Windows.Forms.Label
        Dim TbLevyAmtLabel As System.Windows.Forms.Label
        Dim TbLevyMinLabel As System.Windows.Forms.Label
        Dim TbLevyMaxLabel As System.Windows.Forms.Label
        Dim TbDiscountLabel As System.Windows.Forms.Label
        Dim TbMedDiscountLabel As System.Windows.Forms.Label
        Dim TbErrNoLabel As System.Windows.Forms.Label
        Dim TbFlagProrataLabel As System.Windows.Forms.Label
        Dim TbFlagErrorLabel1 As System.Windows.Forms.Label
        Dim DActiveDateLabel As System.Windows.Forms.Label
        Dim DInActiveDateLabel As System.Windows.Forms.Label
        Dim TbSchemeBenLabel As System.Windows.Forms.Label
        Dim TbFlagMotivationLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRuleMainGrid))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Menustrip_AdminRules = New System.Windows.Forms.MenuStrip()
        Me.ts_save = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_Maintenance = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_Add = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddANewSchemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewEditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_Export = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_Refresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_quit = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridView3 = New RenvaTro.RowValidatingDataGridView()
        Me.FKRuleHeaderIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID_RuleDetail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FK_SchemeId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbRuleCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbRuleNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbProvPlan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DActiveDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DInActiveDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbSchemeBenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbClaimMaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbItemMaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbDepMaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbLevyPercentageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbLevyAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbLevyMinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbLevyMaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbDiscountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbMedDiscountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbFlagErrorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbErrNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbFlagMotivationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbFlagProrataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbSubRuleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbSubRuleNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbServiceNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbServiceNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_Edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.LstRuleViewBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRules = New RenvaTro.dsRules()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.FilterStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ShowAllLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.tDescriptor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tDes1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsScheme = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.tbFErr = New System.Windows.Forms.TextBox()
        Me.tbFPro = New System.Windows.Forms.TextBox()
        Me.tbFMot = New System.Windows.Forms.TextBox()
        Me.TbSchemeBenTextBox = New System.Windows.Forms.TextBox()
        Me.TblRuleDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbErrNoTextBox = New System.Windows.Forms.TextBox()
        Me.TbMedDiscountTextBox = New System.Windows.Forms.TextBox()
        Me.TbDiscountTextBox = New System.Windows.Forms.TextBox()
        Me.TbLevyMaxTextBox = New System.Windows.Forms.TextBox()
        Me.TbLevyMinTextBox = New System.Windows.Forms.TextBox()
        Me.TbLevyAmtTextBox = New System.Windows.Forms.TextBox()
        Me.TbLevyPercentageTextBox = New System.Windows.Forms.TextBox()
        Me.TbDepMaxTextBox = New System.Windows.Forms.TextBox()
        Me.TbItemMaxTextBox = New System.Windows.Forms.TextBox()
        Me.TbClaimMaxTextBox = New System.Windows.Forms.TextBox()
        Me.DInActiveDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DActiveDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.LstRuleViewBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LstRuleViewTableAdapter = New RenvaTro.dsRulesTableAdapters.lstRuleViewTableAdapter()
        Me.TblRuleHeaderTableAdapter1 = New RenvaTro.dsRulesTableAdapters.tblRuleHeaderTableAdapter()
        Me.TblRuleDetailTableAdapter1 = New RenvaTro.dsRulesTableAdapters.tblRuleDetailTableAdapter()
        Me.TblSchemeTableTableAdapter = New RenvaTro.dsRulesTableAdapters.tblSchemeTableTableAdapter()
        Me.TblSchemeTableTableAdapter1 = New RenvaTro.dsRulesTableAdapters.tblSchemeTableTableAdapter()
        Me.TblValueListTableAdapter1 = New RenvaTro.dsRulesTableAdapters.tblValueListTableAdapter()
        Me.LstSchemesTableAdapter = New RenvaTro.dsRulesTableAdapters.lstSchemesTableAdapter()
        Me.FKRuleHeaderIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbRuleCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbRuleNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbProvPlanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DActiveDateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DInActiveDateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbSchemeBenDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbClaimMaxDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbItemMaxDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbDepMaxDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbLevyPercentageDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbLevyAmtDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbLevyMinDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbLevyMaxDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbDiscountDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbMedDiscountDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbFlagErrorDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbErrNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbFlagMotivationDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbFlagProrataDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbServiceNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbSubRuleNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbServiceNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbSubRuleDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKSchemeIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDRuleHeaderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDRuleDetailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        TbClaimMaxLabel = New System.Windows.Forms.Label()
        TbItemMaxLabel = New System.Windows.Forms.Label()
        TbDepMaxLabel = New System.Windows.Forms.Label()
        TbLevyPercentageLabel = New System.Windows.Forms.Label()
        TbLevyAmtLabel = New System.Windows.Forms.Label()
        TbLevyMinLabel = New System.Windows.Forms.Label()
        TbLevyMaxLabel = New System.Windows.Forms.Label()
        TbDiscountLabel = New System.Windows.Forms.Label()
        TbMedDiscountLabel = New System.Windows.Forms.Label()
        TbErrNoLabel = New System.Windows.Forms.Label()
        TbFlagProrataLabel = New System.Windows.Forms.Label()
        TbFlagErrorLabel1 = New System.Windows.Forms.Label()
        DActiveDateLabel = New System.Windows.Forms.Label()
        DInActiveDateLabel = New System.Windows.Forms.Label()
        TbSchemeBenLabel = New System.Windows.Forms.Label()
        TbFlagMotivationLabel = New System.Windows.Forms.Label()
        Me.Menustrip_AdminRules.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.LstRuleViewBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRules, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsScheme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.TblRuleDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        CType(Me.LstRuleViewBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TbClaimMaxLabel
        '
        TbClaimMaxLabel.AutoSize = True
        TbClaimMaxLabel.Location = New System.Drawing.Point(5, 340)
        TbClaimMaxLabel.Name = "TbClaimMaxLabel"
        TbClaimMaxLabel.Size = New System.Drawing.Size(104, 17)
        TbClaimMaxLabel.TabIndex = 2
        TbClaimMaxLabel.Text = "Claim Maximum"
        '
        'TbItemMaxLabel
        '
        TbItemMaxLabel.AutoSize = True
        TbItemMaxLabel.Location = New System.Drawing.Point(144, 340)
        TbItemMaxLabel.Name = "TbItemMaxLabel"
        TbItemMaxLabel.Size = New System.Drawing.Size(96, 17)
        TbItemMaxLabel.TabIndex = 4
        TbItemMaxLabel.Text = "Item Maximum"
        '
        'TbDepMaxLabel
        '
        TbDepMaxLabel.AutoSize = True
        TbDepMaxLabel.Location = New System.Drawing.Point(248, 340)
        TbDepMaxLabel.Name = "TbDepMaxLabel"
        TbDepMaxLabel.Size = New System.Drawing.Size(101, 17)
        TbDepMaxLabel.TabIndex = 6
        TbDepMaxLabel.Text = "Dep Claim Max"
        '
        'TbLevyPercentageLabel
        '
        TbLevyPercentageLabel.AutoSize = True
        TbLevyPercentageLabel.Location = New System.Drawing.Point(5, 212)
        TbLevyPercentageLabel.Name = "TbLevyPercentageLabel"
        TbLevyPercentageLabel.Size = New System.Drawing.Size(115, 17)
        TbLevyPercentageLabel.TabIndex = 8
        TbLevyPercentageLabel.Text = "Levy Percentage"
        '
        'TbLevyAmtLabel
        '
        TbLevyAmtLabel.AutoSize = True
        TbLevyAmtLabel.Location = New System.Drawing.Point(141, 212)
        TbLevyAmtLabel.Name = "TbLevyAmtLabel"
        TbLevyAmtLabel.Size = New System.Drawing.Size(89, 17)
        TbLevyAmtLabel.TabIndex = 10
        TbLevyAmtLabel.Text = "Levy amount"
        '
        'TbLevyMinLabel
        '
        TbLevyMinLabel.AutoSize = True
        TbLevyMinLabel.Location = New System.Drawing.Point(364, 212)
        TbLevyMinLabel.Name = "TbLevyMinLabel"
        TbLevyMinLabel.Size = New System.Drawing.Size(97, 17)
        TbLevyMinLabel.TabIndex = 12
        TbLevyMinLabel.Text = "Levy Minimum"
        '
        'TbLevyMaxLabel
        '
        TbLevyMaxLabel.AutoSize = True
        TbLevyMaxLabel.Location = New System.Drawing.Point(247, 212)
        TbLevyMaxLabel.Name = "TbLevyMaxLabel"
        TbLevyMaxLabel.Size = New System.Drawing.Size(100, 17)
        TbLevyMaxLabel.TabIndex = 14
        TbLevyMaxLabel.Text = "Levy Maximum"
        '
        'TbDiscountLabel
        '
        TbDiscountLabel.AutoSize = True
        TbDiscountLabel.Location = New System.Drawing.Point(5, 274)
        TbDiscountLabel.Name = "TbDiscountLabel"
        TbDiscountLabel.Size = New System.Drawing.Size(79, 17)
        TbDiscountLabel.TabIndex = 16
        TbDiscountLabel.Text = "Discount %"
        '
        'TbMedDiscountLabel
        '
        TbMedDiscountLabel.AutoSize = True
        TbMedDiscountLabel.Location = New System.Drawing.Point(111, 276)
        TbMedDiscountLabel.Name = "TbMedDiscountLabel"
        TbMedDiscountLabel.Size = New System.Drawing.Size(131, 17)
        TbMedDiscountLabel.TabIndex = 18
        TbMedDiscountLabel.Text = "Medical Discount %"
        '
        'TbErrNoLabel
        '
        TbErrNoLabel.AutoSize = True
        TbErrNoLabel.Location = New System.Drawing.Point(364, 340)
        TbErrNoLabel.Name = "TbErrNoLabel"
        TbErrNoLabel.Size = New System.Drawing.Size(92, 17)
        TbErrNoLabel.TabIndex = 22
        TbErrNoLabel.Text = "Error number"
        '
        'TbFlagProrataLabel
        '
        TbFlagProrataLabel.AutoSize = True
        TbFlagProrataLabel.Location = New System.Drawing.Point(481, 279)
        TbFlagProrataLabel.Name = "TbFlagProrataLabel"
        TbFlagProrataLabel.Size = New System.Drawing.Size(86, 17)
        TbFlagProrataLabel.TabIndex = 26
        TbFlagProrataLabel.Text = "Prorata Flag"
        '
        'TbFlagErrorLabel1
        '
        TbFlagErrorLabel1.AutoSize = True
        TbFlagErrorLabel1.Location = New System.Drawing.Point(481, 337)
        TbFlagErrorLabel1.Name = "TbFlagErrorLabel1"
        TbFlagErrorLabel1.Size = New System.Drawing.Size(71, 17)
        TbFlagErrorLabel1.TabIndex = 28
        TbFlagErrorLabel1.Text = "Error Flag"
        '
        'DActiveDateLabel
        '
        DActiveDateLabel.AutoSize = True
        DActiveDateLabel.Location = New System.Drawing.Point(141, 39)
        DActiveDateLabel.Name = "DActiveDateLabel"
        DActiveDateLabel.Size = New System.Drawing.Size(72, 17)
        DActiveDateLabel.TabIndex = 29
        DActiveDateLabel.Text = "Start Date"
        '
        'DInActiveDateLabel
        '
        DInActiveDateLabel.AutoSize = True
        DInActiveDateLabel.Location = New System.Drawing.Point(309, 39)
        DInActiveDateLabel.Name = "DInActiveDateLabel"
        DInActiveDateLabel.Size = New System.Drawing.Size(67, 17)
        DInActiveDateLabel.TabIndex = 30
        DInActiveDateLabel.Text = "End Date"
        '
        'TbSchemeBenLabel
        '
        TbSchemeBenLabel.AutoSize = True
        TbSchemeBenLabel.Location = New System.Drawing.Point(247, 276)
        TbSchemeBenLabel.Name = "TbSchemeBenLabel"
        TbSchemeBenLabel.Size = New System.Drawing.Size(123, 17)
        TbSchemeBenLabel.TabIndex = 36
        TbSchemeBenLabel.Text = "Scheme Benefit %"
        '
        'TbFlagMotivationLabel
        '
        TbFlagMotivationLabel.AutoSize = True
        TbFlagMotivationLabel.Location = New System.Drawing.Point(481, 213)
        TbFlagMotivationLabel.Name = "TbFlagMotivationLabel"
        TbFlagMotivationLabel.Size = New System.Drawing.Size(103, 17)
        TbFlagMotivationLabel.TabIndex = 39
        TbFlagMotivationLabel.Text = "Motivation Flag"
        '
        'Menustrip_AdminRules
        '
        Me.Menustrip_AdminRules.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Menustrip_AdminRules.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_save, Me.ts_Maintenance, Me.ts_Export, Me.ts_Refresh, Me.ts_quit})
        Me.Menustrip_AdminRules.Location = New System.Drawing.Point(0, 0)
        Me.Menustrip_AdminRules.Name = "Menustrip_AdminRules"
        Me.Menustrip_AdminRules.Padding = New System.Windows.Forms.Padding(5, 2, 0, 2)
        Me.Menustrip_AdminRules.Size = New System.Drawing.Size(1343, 26)
        Me.Menustrip_AdminRules.TabIndex = 3
        '
        'ts_save
        '
        Me.ts_save.Image = CType(resources.GetObject("ts_save.Image"), System.Drawing.Image)
        Me.ts_save.Name = "ts_save"
        Me.ts_save.Size = New System.Drawing.Size(68, 22)
        Me.ts_save.Text = "Save"
        Me.ts_save.Visible = False
        '
        'ts_Maintenance
        '
        Me.ts_Maintenance.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_Add, Me.AddANewSchemToolStripMenuItem})
        Me.ts_Maintenance.Image = CType(resources.GetObject("ts_Maintenance.Image"), System.Drawing.Image)
        Me.ts_Maintenance.Name = "ts_Maintenance"
        Me.ts_Maintenance.Size = New System.Drawing.Size(118, 22)
        Me.ts_Maintenance.Text = "Maintenance"
        '
        'ts_Add
        '
        Me.ts_Add.Image = CType(resources.GetObject("ts_Add.Image"), System.Drawing.Image)
        Me.ts_Add.Name = "ts_Add"
        Me.ts_Add.Size = New System.Drawing.Size(235, 22)
        Me.ts_Add.Text = "Admin Rule Maintenance"
        '
        'AddANewSchemToolStripMenuItem
        '
        Me.AddANewSchemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewEditToolStripMenuItem, Me.AddNewToolStripMenuItem})
        Me.AddANewSchemToolStripMenuItem.Name = "AddANewSchemToolStripMenuItem"
        Me.AddANewSchemToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.AddANewSchemToolStripMenuItem.Text = "Scheme Maintenace"
        '
        'ViewEditToolStripMenuItem
        '
        Me.ViewEditToolStripMenuItem.Name = "ViewEditToolStripMenuItem"
        Me.ViewEditToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ViewEditToolStripMenuItem.Text = "View / Edit"
        '
        'AddNewToolStripMenuItem
        '
        Me.AddNewToolStripMenuItem.Name = "AddNewToolStripMenuItem"
        Me.AddNewToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.AddNewToolStripMenuItem.Text = "Add New"
        '
        'ts_Export
        '
        Me.ts_Export.Image = CType(resources.GetObject("ts_Export.Image"), System.Drawing.Image)
        Me.ts_Export.Name = "ts_Export"
        Me.ts_Export.Size = New System.Drawing.Size(136, 22)
        Me.ts_Export.Text = "Export to Excell"
        '
        'ts_Refresh
        '
        Me.ts_Refresh.Image = CType(resources.GetObject("ts_Refresh.Image"), System.Drawing.Image)
        Me.ts_Refresh.Name = "ts_Refresh"
        Me.ts_Refresh.Size = New System.Drawing.Size(116, 22)
        Me.ts_Refresh.Text = "Refresh Grid"
        '
        'ts_quit
        '
        Me.ts_quit.Image = CType(resources.GetObject("ts_quit.Image"), System.Drawing.Image)
        Me.ts_quit.Name = "ts_quit"
        Me.ts_quit.Size = New System.Drawing.Size(62, 22)
        Me.ts_quit.Text = "Quit"
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.SkyBlue
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FKRuleHeaderIDDataGridViewTextBoxColumn, Me.ID_RuleDetail, Me.FK_SchemeId, Me.TbRuleCodeDataGridViewTextBoxColumn, Me.TbRuleNameDataGridViewTextBoxColumn, Me.tbProvPlan, Me.DActiveDateDataGridViewTextBoxColumn, Me.DInActiveDateDataGridViewTextBoxColumn, Me.TbSchemeBenDataGridViewTextBoxColumn, Me.TbClaimMaxDataGridViewTextBoxColumn, Me.TbItemMaxDataGridViewTextBoxColumn, Me.TbDepMaxDataGridViewTextBoxColumn, Me.TbLevyPercentageDataGridViewTextBoxColumn, Me.TbLevyAmtDataGridViewTextBoxColumn, Me.TbLevyMinDataGridViewTextBoxColumn, Me.TbLevyMaxDataGridViewTextBoxColumn, Me.TbDiscountDataGridViewTextBoxColumn, Me.TbMedDiscountDataGridViewTextBoxColumn, Me.TbFlagErrorDataGridViewTextBoxColumn, Me.TbErrNoDataGridViewTextBoxColumn, Me.TbFlagMotivationDataGridViewTextBoxColumn, Me.TbFlagProrataDataGridViewTextBoxColumn, Me.TbSubRuleDataGridViewTextBoxColumn, Me.TbSubRuleNameDataGridViewTextBoxColumn, Me.TbServiceNoDataGridViewTextBoxColumn, Me.TbServiceNameDataGridViewTextBoxColumn})
        Me.DataGridView3.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView3.DataSource = Me.LstRuleViewBindingSource1
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView3.Location = New System.Drawing.Point(0, 273)
        Me.DataGridView3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridView3.Name = "DataGridView3"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView3.RowTemplate.Height = 24
        Me.DataGridView3.Size = New System.Drawing.Size(628, 537)
        Me.DataGridView3.TabIndex = 1
        '
        'FKRuleHeaderIDDataGridViewTextBoxColumn
        '
        Me.FKRuleHeaderIDDataGridViewTextBoxColumn.DataPropertyName = "FK_RuleHeaderID"
        Me.FKRuleHeaderIDDataGridViewTextBoxColumn.HeaderText = "FK_RuleHeaderID"
        Me.FKRuleHeaderIDDataGridViewTextBoxColumn.Name = "FKRuleHeaderIDDataGridViewTextBoxColumn"
        Me.FKRuleHeaderIDDataGridViewTextBoxColumn.Visible = False
        '
        'ID_RuleDetail
        '
        Me.ID_RuleDetail.DataPropertyName = "ID_RuleDetail"
        Me.ID_RuleDetail.HeaderText = "ID_RuleDetail"
        Me.ID_RuleDetail.Name = "ID_RuleDetail"
        Me.ID_RuleDetail.Visible = False
        '
        'FK_SchemeId
        '
        Me.FK_SchemeId.DataPropertyName = "FK_SchemeId"
        Me.FK_SchemeId.HeaderText = "FK_SchemeId"
        Me.FK_SchemeId.Name = "FK_SchemeId"
        Me.FK_SchemeId.Visible = False
        '
        'TbRuleCodeDataGridViewTextBoxColumn
        '
        Me.TbRuleCodeDataGridViewTextBoxColumn.DataPropertyName = "tbRuleCode"
        Me.TbRuleCodeDataGridViewTextBoxColumn.HeaderText = "Rule No"
        Me.TbRuleCodeDataGridViewTextBoxColumn.Name = "TbRuleCodeDataGridViewTextBoxColumn"
        '
        'TbRuleNameDataGridViewTextBoxColumn
        '
        Me.TbRuleNameDataGridViewTextBoxColumn.DataPropertyName = "tbRuleName"
        Me.TbRuleNameDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.TbRuleNameDataGridViewTextBoxColumn.Name = "TbRuleNameDataGridViewTextBoxColumn"
        '
        'tbProvPlan
        '
        Me.tbProvPlan.DataPropertyName = "tbProvPlan"
        Me.tbProvPlan.HeaderText = "Provider"
        Me.tbProvPlan.Name = "tbProvPlan"
        '
        'DActiveDateDataGridViewTextBoxColumn
        '
        Me.DActiveDateDataGridViewTextBoxColumn.DataPropertyName = "dActiveDate"
        Me.DActiveDateDataGridViewTextBoxColumn.HeaderText = "dActiveDate"
        Me.DActiveDateDataGridViewTextBoxColumn.Name = "DActiveDateDataGridViewTextBoxColumn"
        Me.DActiveDateDataGridViewTextBoxColumn.Visible = False
        '
        'DInActiveDateDataGridViewTextBoxColumn
        '
        Me.DInActiveDateDataGridViewTextBoxColumn.DataPropertyName = "dInActiveDate"
        Me.DInActiveDateDataGridViewTextBoxColumn.HeaderText = "dInActiveDate"
        Me.DInActiveDateDataGridViewTextBoxColumn.Name = "DInActiveDateDataGridViewTextBoxColumn"
        Me.DInActiveDateDataGridViewTextBoxColumn.Visible = False
        '
        'TbSchemeBenDataGridViewTextBoxColumn
        '
        Me.TbSchemeBenDataGridViewTextBoxColumn.DataPropertyName = "tbSchemeBen"
        Me.TbSchemeBenDataGridViewTextBoxColumn.HeaderText = "tbSchemeBen"
        Me.TbSchemeBenDataGridViewTextBoxColumn.Name = "TbSchemeBenDataGridViewTextBoxColumn"
        Me.TbSchemeBenDataGridViewTextBoxColumn.Visible = False
        '
        'TbClaimMaxDataGridViewTextBoxColumn
        '
        Me.TbClaimMaxDataGridViewTextBoxColumn.DataPropertyName = "tbClaimMax"
        Me.TbClaimMaxDataGridViewTextBoxColumn.HeaderText = "tbClaimMax"
        Me.TbClaimMaxDataGridViewTextBoxColumn.Name = "TbClaimMaxDataGridViewTextBoxColumn"
        Me.TbClaimMaxDataGridViewTextBoxColumn.Visible = False
        '
        'TbItemMaxDataGridViewTextBoxColumn
        '
        Me.TbItemMaxDataGridViewTextBoxColumn.DataPropertyName = "tbItemMax"
        Me.TbItemMaxDataGridViewTextBoxColumn.HeaderText = "tbItemMax"
        Me.TbItemMaxDataGridViewTextBoxColumn.Name = "TbItemMaxDataGridViewTextBoxColumn"
        Me.TbItemMaxDataGridViewTextBoxColumn.Visible = False
        '
        'TbDepMaxDataGridViewTextBoxColumn
        '
        Me.TbDepMaxDataGridViewTextBoxColumn.DataPropertyName = "tbDepMax"
        Me.TbDepMaxDataGridViewTextBoxColumn.HeaderText = "tbDepMax"
        Me.TbDepMaxDataGridViewTextBoxColumn.Name = "TbDepMaxDataGridViewTextBoxColumn"
        Me.TbDepMaxDataGridViewTextBoxColumn.Visible = False
        '
        'TbLevyPercentageDataGridViewTextBoxColumn
        '
        Me.TbLevyPercentageDataGridViewTextBoxColumn.DataPropertyName = "tbLevyPercentage"
        Me.TbLevyPercentageDataGridViewTextBoxColumn.HeaderText = "tbLevyPercentage"
        Me.TbLevyPercentageDataGridViewTextBoxColumn.Name = "TbLevyPercentageDataGridViewTextBoxColumn"
        Me.TbLevyPercentageDataGridViewTextBoxColumn.Visible = False
        '
        'TbLevyAmtDataGridViewTextBoxColumn
        '
        Me.TbLevyAmtDataGridViewTextBoxColumn.DataPropertyName = "tbLevyAmt"
        Me.TbLevyAmtDataGridViewTextBoxColumn.HeaderText = "tbLevyAmt"
        Me.TbLevyAmtDataGridViewTextBoxColumn.Name = "TbLevyAmtDataGridViewTextBoxColumn"
        Me.TbLevyAmtDataGridViewTextBoxColumn.Visible = False
        '
        'TbLevyMinDataGridViewTextBoxColumn
        '
        Me.TbLevyMinDataGridViewTextBoxColumn.DataPropertyName = "tbLevyMin"
        Me.TbLevyMinDataGridViewTextBoxColumn.HeaderText = "tbLevyMin"
        Me.TbLevyMinDataGridViewTextBoxColumn.Name = "TbLevyMinDataGridViewTextBoxColumn"
        Me.TbLevyMinDataGridViewTextBoxColumn.Visible = False
        '
        'TbLevyMaxDataGridViewTextBoxColumn
        '
        Me.TbLevyMaxDataGridViewTextBoxColumn.DataPropertyName = "tbLevyMax"
        Me.TbLevyMaxDataGridViewTextBoxColumn.HeaderText = "tbLevyMax"
        Me.TbLevyMaxDataGridViewTextBoxColumn.Name = "TbLevyMaxDataGridViewTextBoxColumn"
        Me.TbLevyMaxDataGridViewTextBoxColumn.Visible = False
        '
        'TbDiscountDataGridViewTextBoxColumn
        '
        Me.TbDiscountDataGridViewTextBoxColumn.DataPropertyName = "tbDiscount"
        Me.TbDiscountDataGridViewTextBoxColumn.HeaderText = "tbDiscount"
        Me.TbDiscountDataGridViewTextBoxColumn.Name = "TbDiscountDataGridViewTextBoxColumn"
        Me.TbDiscountDataGridViewTextBoxColumn.Visible = False
        '
        'TbMedDiscountDataGridViewTextBoxColumn
        '
        Me.TbMedDiscountDataGridViewTextBoxColumn.DataPropertyName = "tbMedDiscount"
        Me.TbMedDiscountDataGridViewTextBoxColumn.HeaderText = "tbMedDiscount"
        Me.TbMedDiscountDataGridViewTextBoxColumn.Name = "TbMedDiscountDataGridViewTextBoxColumn"
        Me.TbMedDiscountDataGridViewTextBoxColumn.Visible = False
        '
        'TbFlagErrorDataGridViewTextBoxColumn
        '
        Me.TbFlagErrorDataGridViewTextBoxColumn.DataPropertyName = "tbFlagError"
        Me.TbFlagErrorDataGridViewTextBoxColumn.HeaderText = "tbFlagError"
        Me.TbFlagErrorDataGridViewTextBoxColumn.Name = "TbFlagErrorDataGridViewTextBoxColumn"
        Me.TbFlagErrorDataGridViewTextBoxColumn.Visible = False
        '
        'TbErrNoDataGridViewTextBoxColumn
        '
        Me.TbErrNoDataGridViewTextBoxColumn.DataPropertyName = "tbErrNo"
        Me.TbErrNoDataGridViewTextBoxColumn.HeaderText = "tbErrNo"
        Me.TbErrNoDataGridViewTextBoxColumn.Name = "TbErrNoDataGridViewTextBoxColumn"
        Me.TbErrNoDataGridViewTextBoxColumn.Visible = False
        '
        'TbFlagMotivationDataGridViewTextBoxColumn
        '
        Me.TbFlagMotivationDataGridViewTextBoxColumn.DataPropertyName = "tbFlagMotivation"
        Me.TbFlagMotivationDataGridViewTextBoxColumn.HeaderText = "tbFlagMotivation"
        Me.TbFlagMotivationDataGridViewTextBoxColumn.Name = "TbFlagMotivationDataGridViewTextBoxColumn"
        Me.TbFlagMotivationDataGridViewTextBoxColumn.Visible = False
        '
        'TbFlagProrataDataGridViewTextBoxColumn
        '
        Me.TbFlagProrataDataGridViewTextBoxColumn.DataPropertyName = "tbFlagProrata"
        Me.TbFlagProrataDataGridViewTextBoxColumn.HeaderText = "tbFlagProrata"
        Me.TbFlagProrataDataGridViewTextBoxColumn.Name = "TbFlagProrataDataGridViewTextBoxColumn"
        Me.TbFlagProrataDataGridViewTextBoxColumn.Visible = False
        '
        'TbSubRuleDataGridViewTextBoxColumn
        '
        Me.TbSubRuleDataGridViewTextBoxColumn.DataPropertyName = "tbSubRule"
        Me.TbSubRuleDataGridViewTextBoxColumn.HeaderText = "SubRule No"
        Me.TbSubRuleDataGridViewTextBoxColumn.Name = "TbSubRuleDataGridViewTextBoxColumn"
        '
        'TbSubRuleNameDataGridViewTextBoxColumn
        '
        Me.TbSubRuleNameDataGridViewTextBoxColumn.DataPropertyName = "tbSubRuleName"
        Me.TbSubRuleNameDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.TbSubRuleNameDataGridViewTextBoxColumn.Name = "TbSubRuleNameDataGridViewTextBoxColumn"
        '
        'TbServiceNoDataGridViewTextBoxColumn
        '
        Me.TbServiceNoDataGridViewTextBoxColumn.DataPropertyName = "tbServiceNo"
        Me.TbServiceNoDataGridViewTextBoxColumn.HeaderText = "Service No"
        Me.TbServiceNoDataGridViewTextBoxColumn.Name = "TbServiceNoDataGridViewTextBoxColumn"
        '
        'TbServiceNameDataGridViewTextBoxColumn
        '
        Me.TbServiceNameDataGridViewTextBoxColumn.DataPropertyName = "tbServiceName"
        Me.TbServiceNameDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.TbServiceNameDataGridViewTextBoxColumn.Name = "TbServiceNameDataGridViewTextBoxColumn"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_Edit, Me.cm_Delete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(203, 48)
        '
        'cm_Edit
        '
        Me.cm_Edit.Image = CType(resources.GetObject("cm_Edit.Image"), System.Drawing.Image)
        Me.cm_Edit.Name = "cm_Edit"
        Me.cm_Edit.Size = New System.Drawing.Size(202, 22)
        Me.cm_Edit.Text = "Edit"
        '
        'cm_Delete
        '
        Me.cm_Delete.Image = CType(resources.GetObject("cm_Delete.Image"), System.Drawing.Image)
        Me.cm_Delete.Name = "cm_Delete"
        Me.cm_Delete.Size = New System.Drawing.Size(202, 22)
        Me.cm_Delete.Text = "Delete Rule in Total"
        '
        'LstRuleViewBindingSource1
        '
        Me.LstRuleViewBindingSource1.DataMember = "lstRuleView"
        Me.LstRuleViewBindingSource1.DataSource = Me.DsRules
        '
        'DsRules
        '
        Me.DsRules.DataSetName = "dsRules"
        Me.DsRules.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(0, 26)
        Me.Splitter1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 763)
        Me.Splitter1.TabIndex = 1
        Me.Splitter1.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilterStatusLabel, Me.ShowAllLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(3, 767)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 13, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1340, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'FilterStatusLabel
        '
        Me.FilterStatusLabel.Name = "FilterStatusLabel"
        Me.FilterStatusLabel.Size = New System.Drawing.Size(0, 17)
        '
        'ShowAllLabel
        '
        Me.ShowAllLabel.Name = "ShowAllLabel"
        Me.ShowAllLabel.Size = New System.Drawing.Size(0, 17)
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.SkyBlue
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tDescriptor, Me.tDes1, Me.tValue})
        Me.DataGridView2.DataSource = Me.bsScheme
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView2.Location = New System.Drawing.Point(3, 32)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridView2.Name = "DataGridView2"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView2.RowTemplate.Height = 24
        Me.DataGridView2.Size = New System.Drawing.Size(628, 236)
        Me.DataGridView2.TabIndex = 0
        '
        'tDescriptor
        '
        Me.tDescriptor.DataPropertyName = "tSchemeName"
        Me.tDescriptor.HeaderText = "Scheme Name"
        Me.tDescriptor.Name = "tDescriptor"
        '
        'tDes1
        '
        Me.tDes1.DataPropertyName = "tSchemeCode"
        Me.tDes1.HeaderText = "Scheme"
        Me.tDes1.Name = "tDes1"
        Me.tDes1.Width = 150
        '
        'tValue
        '
        Me.tValue.DataPropertyName = "tOtionName"
        Me.tValue.HeaderText = "Plan"
        Me.tValue.Name = "tValue"
        Me.tValue.Width = 200
        '
        'bsScheme
        '
        Me.bsScheme.DataMember = "lstSchemes"
        Me.bsScheme.DataSource = Me.DsRules
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage1.Controls.Add(Me.tbFErr)
        Me.TabPage1.Controls.Add(Me.tbFPro)
        Me.TabPage1.Controls.Add(Me.tbFMot)
        Me.TabPage1.Controls.Add(Me.TbSchemeBenTextBox)
        Me.TabPage1.Controls.Add(Me.TbErrNoTextBox)
        Me.TabPage1.Controls.Add(Me.TbMedDiscountTextBox)
        Me.TabPage1.Controls.Add(Me.TbDiscountTextBox)
        Me.TabPage1.Controls.Add(Me.TbLevyMaxTextBox)
        Me.TabPage1.Controls.Add(Me.TbLevyMinTextBox)
        Me.TabPage1.Controls.Add(Me.TbLevyAmtTextBox)
        Me.TabPage1.Controls.Add(Me.TbLevyPercentageTextBox)
        Me.TabPage1.Controls.Add(Me.TbDepMaxTextBox)
        Me.TabPage1.Controls.Add(Me.TbItemMaxTextBox)
        Me.TabPage1.Controls.Add(Me.TbClaimMaxTextBox)
        Me.TabPage1.Controls.Add(TbFlagMotivationLabel)
        Me.TabPage1.Controls.Add(TbSchemeBenLabel)
        Me.TabPage1.Controls.Add(DInActiveDateLabel)
        Me.TabPage1.Controls.Add(Me.DInActiveDateDateTimePicker)
        Me.TabPage1.Controls.Add(DActiveDateLabel)
        Me.TabPage1.Controls.Add(Me.DActiveDateDateTimePicker)
        Me.TabPage1.Controls.Add(TbFlagErrorLabel1)
        Me.TabPage1.Controls.Add(TbFlagProrataLabel)
        Me.TabPage1.Controls.Add(TbErrNoLabel)
        Me.TabPage1.Controls.Add(TbMedDiscountLabel)
        Me.TabPage1.Controls.Add(TbDiscountLabel)
        Me.TabPage1.Controls.Add(TbLevyMaxLabel)
        Me.TabPage1.Controls.Add(TbLevyMinLabel)
        Me.TabPage1.Controls.Add(TbLevyAmtLabel)
        Me.TabPage1.Controls.Add(TbLevyPercentageLabel)
        Me.TabPage1.Controls.Add(TbDepMaxLabel)
        Me.TabPage1.Controls.Add(TbItemMaxLabel)
        Me.TabPage1.Controls.Add(TbClaimMaxLabel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage1.Size = New System.Drawing.Size(792, 756)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Detail"
        '
        'tbFErr
        '
        Me.tbFErr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LstRuleViewBindingSource1, "tbFlagError", True))
        Me.tbFErr.Location = New System.Drawing.Point(592, 336)
        Me.tbFErr.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tbFErr.Name = "tbFErr"
        Me.tbFErr.Size = New System.Drawing.Size(37, 22)
        Me.tbFErr.TabIndex = 42
        Me.tbFErr.Text = "N"
        '
        'tbFPro
        '
        Me.tbFPro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LstRuleViewBindingSource1, "tbFlagProrata", True))
        Me.tbFPro.Location = New System.Drawing.Point(592, 274)
        Me.tbFPro.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tbFPro.Name = "tbFPro"
        Me.tbFPro.Size = New System.Drawing.Size(37, 22)
        Me.tbFPro.TabIndex = 41
        Me.tbFPro.Text = "N"
        '
        'tbFMot
        '
        Me.tbFMot.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LstRuleViewBindingSource1, "tbFlagMotivation", True))
        Me.tbFMot.Location = New System.Drawing.Point(592, 208)
        Me.tbFMot.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tbFMot.Name = "tbFMot"
        Me.tbFMot.Size = New System.Drawing.Size(37, 22)
        Me.tbFMot.TabIndex = 40
        Me.tbFMot.Text = "N"
        '
        'TbSchemeBenTextBox
        '
        Me.TbSchemeBenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LstRuleViewBindingSource1, "tbSchemeBen", True))
        Me.TbSchemeBenTextBox.Location = New System.Drawing.Point(251, 299)
        Me.TbSchemeBenTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TbSchemeBenTextBox.Name = "TbSchemeBenTextBox"
        Me.TbSchemeBenTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TbSchemeBenTextBox.TabIndex = 11
        Me.TbSchemeBenTextBox.Text = "0"
        '
        'TblRuleDetailBindingSource
        '
        Me.TblRuleDetailBindingSource.DataMember = "tblRuleDetail"
        Me.TblRuleDetailBindingSource.DataSource = Me.DsRules
        '
        'TbErrNoTextBox
        '
        Me.TbErrNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LstRuleViewBindingSource1, "tbErrNo", True))
        Me.TbErrNoTextBox.Location = New System.Drawing.Point(361, 362)
        Me.TbErrNoTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TbErrNoTextBox.Name = "TbErrNoTextBox"
        Me.TbErrNoTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TbErrNoTextBox.TabIndex = 23
        Me.TbErrNoTextBox.Text = "0"
        '
        'TbMedDiscountTextBox
        '
        Me.TbMedDiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LstRuleViewBindingSource1, "tbMedDiscount", True))
        Me.TbMedDiscountTextBox.Location = New System.Drawing.Point(141, 299)
        Me.TbMedDiscountTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TbMedDiscountTextBox.Name = "TbMedDiscountTextBox"
        Me.TbMedDiscountTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TbMedDiscountTextBox.TabIndex = 10
        Me.TbMedDiscountTextBox.Text = "0"
        '
        'TbDiscountTextBox
        '
        Me.TbDiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LstRuleViewBindingSource1, "tbDiscount", True))
        Me.TbDiscountTextBox.Location = New System.Drawing.Point(5, 299)
        Me.TbDiscountTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TbDiscountTextBox.Name = "TbDiscountTextBox"
        Me.TbDiscountTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TbDiscountTextBox.TabIndex = 9
        Me.TbDiscountTextBox.Text = "0"
        '
        'TbLevyMaxTextBox
        '
        Me.TbLevyMaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LstRuleViewBindingSource1, "tbLevyMin", True))
        Me.TbLevyMaxTextBox.Location = New System.Drawing.Point(361, 235)
        Me.TbLevyMaxTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TbLevyMaxTextBox.Name = "TbLevyMaxTextBox"
        Me.TbLevyMaxTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TbLevyMaxTextBox.TabIndex = 8
        Me.TbLevyMaxTextBox.Text = "0"
        '
        'TbLevyMinTextBox
        '
        Me.TbLevyMinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LstRuleViewBindingSource1, "tbLevyMax", True))
        Me.TbLevyMinTextBox.Location = New System.Drawing.Point(248, 235)
        Me.TbLevyMinTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TbLevyMinTextBox.Name = "TbLevyMinTextBox"
        Me.TbLevyMinTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TbLevyMinTextBox.TabIndex = 7
        Me.TbLevyMinTextBox.Text = "0"
        '
        'TbLevyAmtTextBox
        '
        Me.TbLevyAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LstRuleViewBindingSource1, "tbLevyAmt", True))
        Me.TbLevyAmtTextBox.Location = New System.Drawing.Point(141, 235)
        Me.TbLevyAmtTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TbLevyAmtTextBox.Name = "TbLevyAmtTextBox"
        Me.TbLevyAmtTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TbLevyAmtTextBox.TabIndex = 6
        Me.TbLevyAmtTextBox.Text = "0"
        '
        'TbLevyPercentageTextBox
        '
        Me.TbLevyPercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LstRuleViewBindingSource1, "tbLevyPercentage", True))
        Me.TbLevyPercentageTextBox.Location = New System.Drawing.Point(5, 235)
        Me.TbLevyPercentageTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TbLevyPercentageTextBox.Name = "TbLevyPercentageTextBox"
        Me.TbLevyPercentageTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TbLevyPercentageTextBox.TabIndex = 5
        Me.TbLevyPercentageTextBox.Text = "0"
        '
        'TbDepMaxTextBox
        '
        Me.TbDepMaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LstRuleViewBindingSource1, "tbDepMax", True))
        Me.TbDepMaxTextBox.Location = New System.Drawing.Point(251, 362)
        Me.TbDepMaxTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TbDepMaxTextBox.Name = "TbDepMaxTextBox"
        Me.TbDepMaxTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TbDepMaxTextBox.TabIndex = 22
        Me.TbDepMaxTextBox.Text = "0"
        '
        'TbItemMaxTextBox
        '
        Me.TbItemMaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LstRuleViewBindingSource1, "tbItemMax", True))
        Me.TbItemMaxTextBox.Location = New System.Drawing.Point(141, 362)
        Me.TbItemMaxTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TbItemMaxTextBox.Name = "TbItemMaxTextBox"
        Me.TbItemMaxTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TbItemMaxTextBox.TabIndex = 21
        Me.TbItemMaxTextBox.Text = "0"
        '
        'TbClaimMaxTextBox
        '
        Me.TbClaimMaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LstRuleViewBindingSource1, "tbClaimMax", True))
        Me.TbClaimMaxTextBox.Location = New System.Drawing.Point(5, 362)
        Me.TbClaimMaxTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TbClaimMaxTextBox.Name = "TbClaimMaxTextBox"
        Me.TbClaimMaxTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TbClaimMaxTextBox.TabIndex = 20
        Me.TbClaimMaxTextBox.Text = "0"
        '
        'DInActiveDateDateTimePicker
        '
        Me.DInActiveDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LstRuleViewBindingSource1, "dInActiveDate", True))
        Me.DInActiveDateDateTimePicker.Location = New System.Drawing.Point(312, 59)
        Me.DInActiveDateDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DInActiveDateDateTimePicker.Name = "DInActiveDateDateTimePicker"
        Me.DInActiveDateDateTimePicker.Size = New System.Drawing.Size(149, 22)
        Me.DInActiveDateDateTimePicker.TabIndex = 31
        '
        'DActiveDateDateTimePicker
        '
        Me.DActiveDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LstRuleViewBindingSource1, "dActiveDate", True))
        Me.DActiveDateDateTimePicker.Location = New System.Drawing.Point(145, 59)
        Me.DActiveDateDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DActiveDateDateTimePicker.Name = "DActiveDateDateTimePicker"
        Me.DActiveDateDateTimePicker.Size = New System.Drawing.Size(143, 22)
        Me.DActiveDateDateTimePicker.TabIndex = 30
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(633, 32)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(800, 785)
        Me.TabControl1.TabIndex = 2
        '
        'LstRuleViewBindingSource2
        '
        Me.LstRuleViewBindingSource2.DataMember = "tblSchemeTable"
        Me.LstRuleViewBindingSource2.DataSource = Me.DsRules
        '
        'LstRuleViewTableAdapter
        '
        Me.LstRuleViewTableAdapter.ClearBeforeFill = True
        '
        'TblRuleHeaderTableAdapter1
        '
        Me.TblRuleHeaderTableAdapter1.ClearBeforeFill = True
        '
        'TblRuleDetailTableAdapter1
        '
        Me.TblRuleDetailTableAdapter1.ClearBeforeFill = True
        '
        'TblSchemeTableTableAdapter
        '
        Me.TblSchemeTableTableAdapter.ClearBeforeFill = True
        '
        'TblSchemeTableTableAdapter1
        '
        Me.TblSchemeTableTableAdapter1.ClearBeforeFill = True
        '
        'TblValueListTableAdapter1
        '
        Me.TblValueListTableAdapter1.ClearBeforeFill = True
        '
        'LstSchemesTableAdapter
        '
        Me.LstSchemesTableAdapter.ClearBeforeFill = True
        '
        'FKRuleHeaderIDDataGridViewTextBoxColumn1
        '
        Me.FKRuleHeaderIDDataGridViewTextBoxColumn1.DataPropertyName = "FK_RuleHeaderID"
        Me.FKRuleHeaderIDDataGridViewTextBoxColumn1.HeaderText = "FK_RuleHeaderID"
        Me.FKRuleHeaderIDDataGridViewTextBoxColumn1.Name = "FKRuleHeaderIDDataGridViewTextBoxColumn1"
        '
        'TbRuleCodeDataGridViewTextBoxColumn1
        '
        Me.TbRuleCodeDataGridViewTextBoxColumn1.DataPropertyName = "tbRuleCode"
        Me.TbRuleCodeDataGridViewTextBoxColumn1.HeaderText = "tbRuleCode"
        Me.TbRuleCodeDataGridViewTextBoxColumn1.Name = "TbRuleCodeDataGridViewTextBoxColumn1"
        '
        'TbRuleNameDataGridViewTextBoxColumn1
        '
        Me.TbRuleNameDataGridViewTextBoxColumn1.DataPropertyName = "tbRuleName"
        Me.TbRuleNameDataGridViewTextBoxColumn1.HeaderText = "tbRuleName"
        Me.TbRuleNameDataGridViewTextBoxColumn1.Name = "TbRuleNameDataGridViewTextBoxColumn1"
        '
        'TbProvPlanDataGridViewTextBoxColumn
        '
        Me.TbProvPlanDataGridViewTextBoxColumn.DataPropertyName = "tbProvPlan"
        Me.TbProvPlanDataGridViewTextBoxColumn.HeaderText = "tbProvPlan"
        Me.TbProvPlanDataGridViewTextBoxColumn.Name = "TbProvPlanDataGridViewTextBoxColumn"
        '
        'DActiveDateDataGridViewTextBoxColumn1
        '
        Me.DActiveDateDataGridViewTextBoxColumn1.DataPropertyName = "dActiveDate"
        Me.DActiveDateDataGridViewTextBoxColumn1.HeaderText = "dActiveDate"
        Me.DActiveDateDataGridViewTextBoxColumn1.Name = "DActiveDateDataGridViewTextBoxColumn1"
        '
        'DInActiveDateDataGridViewTextBoxColumn1
        '
        Me.DInActiveDateDataGridViewTextBoxColumn1.DataPropertyName = "dInActiveDate"
        Me.DInActiveDateDataGridViewTextBoxColumn1.HeaderText = "dInActiveDate"
        Me.DInActiveDateDataGridViewTextBoxColumn1.Name = "DInActiveDateDataGridViewTextBoxColumn1"
        '
        'TbSchemeBenDataGridViewTextBoxColumn1
        '
        Me.TbSchemeBenDataGridViewTextBoxColumn1.DataPropertyName = "tbSchemeBen"
        Me.TbSchemeBenDataGridViewTextBoxColumn1.HeaderText = "tbSchemeBen"
        Me.TbSchemeBenDataGridViewTextBoxColumn1.Name = "TbSchemeBenDataGridViewTextBoxColumn1"
        '
        'TbClaimMaxDataGridViewTextBoxColumn1
        '
        Me.TbClaimMaxDataGridViewTextBoxColumn1.DataPropertyName = "tbClaimMax"
        Me.TbClaimMaxDataGridViewTextBoxColumn1.HeaderText = "tbClaimMax"
        Me.TbClaimMaxDataGridViewTextBoxColumn1.Name = "TbClaimMaxDataGridViewTextBoxColumn1"
        '
        'TbItemMaxDataGridViewTextBoxColumn1
        '
        Me.TbItemMaxDataGridViewTextBoxColumn1.DataPropertyName = "tbItemMax"
        Me.TbItemMaxDataGridViewTextBoxColumn1.HeaderText = "tbItemMax"
        Me.TbItemMaxDataGridViewTextBoxColumn1.Name = "TbItemMaxDataGridViewTextBoxColumn1"
        '
        'TbDepMaxDataGridViewTextBoxColumn1
        '
        Me.TbDepMaxDataGridViewTextBoxColumn1.DataPropertyName = "tbDepMax"
        Me.TbDepMaxDataGridViewTextBoxColumn1.HeaderText = "tbDepMax"
        Me.TbDepMaxDataGridViewTextBoxColumn1.Name = "TbDepMaxDataGridViewTextBoxColumn1"
        '
        'TbLevyPercentageDataGridViewTextBoxColumn1
        '
        Me.TbLevyPercentageDataGridViewTextBoxColumn1.DataPropertyName = "tbLevyPercentage"
        Me.TbLevyPercentageDataGridViewTextBoxColumn1.HeaderText = "tbLevyPercentage"
        Me.TbLevyPercentageDataGridViewTextBoxColumn1.Name = "TbLevyPercentageDataGridViewTextBoxColumn1"
        '
        'TbLevyAmtDataGridViewTextBoxColumn1
        '
        Me.TbLevyAmtDataGridViewTextBoxColumn1.DataPropertyName = "tbLevyAmt"
        Me.TbLevyAmtDataGridViewTextBoxColumn1.HeaderText = "tbLevyAmt"
        Me.TbLevyAmtDataGridViewTextBoxColumn1.Name = "TbLevyAmtDataGridViewTextBoxColumn1"
        '
        'TbLevyMinDataGridViewTextBoxColumn1
        '
        Me.TbLevyMinDataGridViewTextBoxColumn1.DataPropertyName = "tbLevyMin"
        Me.TbLevyMinDataGridViewTextBoxColumn1.HeaderText = "tbLevyMin"
        Me.TbLevyMinDataGridViewTextBoxColumn1.Name = "TbLevyMinDataGridViewTextBoxColumn1"
        '
        'TbLevyMaxDataGridViewTextBoxColumn1
        '
        Me.TbLevyMaxDataGridViewTextBoxColumn1.DataPropertyName = "tbLevyMax"
        Me.TbLevyMaxDataGridViewTextBoxColumn1.HeaderText = "tbLevyMax"
        Me.TbLevyMaxDataGridViewTextBoxColumn1.Name = "TbLevyMaxDataGridViewTextBoxColumn1"
        '
        'TbDiscountDataGridViewTextBoxColumn1
        '
        Me.TbDiscountDataGridViewTextBoxColumn1.DataPropertyName = "tbDiscount"
        Me.TbDiscountDataGridViewTextBoxColumn1.HeaderText = "tbDiscount"
        Me.TbDiscountDataGridViewTextBoxColumn1.Name = "TbDiscountDataGridViewTextBoxColumn1"
        '
        'TbMedDiscountDataGridViewTextBoxColumn1
        '
        Me.TbMedDiscountDataGridViewTextBoxColumn1.DataPropertyName = "tbMedDiscount"
        Me.TbMedDiscountDataGridViewTextBoxColumn1.HeaderText = "tbMedDiscount"
        Me.TbMedDiscountDataGridViewTextBoxColumn1.Name = "TbMedDiscountDataGridViewTextBoxColumn1"
        '
        'TbFlagErrorDataGridViewTextBoxColumn1
        '
        Me.TbFlagErrorDataGridViewTextBoxColumn1.DataPropertyName = "tbFlagError"
        Me.TbFlagErrorDataGridViewTextBoxColumn1.HeaderText = "tbFlagError"
        Me.TbFlagErrorDataGridViewTextBoxColumn1.Name = "TbFlagErrorDataGridViewTextBoxColumn1"
        '
        'TbErrNoDataGridViewTextBoxColumn1
        '
        Me.TbErrNoDataGridViewTextBoxColumn1.DataPropertyName = "tbErrNo"
        Me.TbErrNoDataGridViewTextBoxColumn1.HeaderText = "tbErrNo"
        Me.TbErrNoDataGridViewTextBoxColumn1.Name = "TbErrNoDataGridViewTextBoxColumn1"
        '
        'TbFlagMotivationDataGridViewTextBoxColumn1
        '
        Me.TbFlagMotivationDataGridViewTextBoxColumn1.DataPropertyName = "tbFlagMotivation"
        Me.TbFlagMotivationDataGridViewTextBoxColumn1.HeaderText = "tbFlagMotivation"
        Me.TbFlagMotivationDataGridViewTextBoxColumn1.Name = "TbFlagMotivationDataGridViewTextBoxColumn1"
        '
        'TbFlagProrataDataGridViewTextBoxColumn1
        '
        Me.TbFlagProrataDataGridViewTextBoxColumn1.DataPropertyName = "tbFlagProrata"
        Me.TbFlagProrataDataGridViewTextBoxColumn1.HeaderText = "tbFlagProrata"
        Me.TbFlagProrataDataGridViewTextBoxColumn1.Name = "TbFlagProrataDataGridViewTextBoxColumn1"
        '
        'TbServiceNameDataGridViewTextBoxColumn1
        '
        Me.TbServiceNameDataGridViewTextBoxColumn1.DataPropertyName = "tbServiceName"
        Me.TbServiceNameDataGridViewTextBoxColumn1.HeaderText = "tbServiceName"
        Me.TbServiceNameDataGridViewTextBoxColumn1.Name = "TbServiceNameDataGridViewTextBoxColumn1"
        '
        'TbSubRuleNameDataGridViewTextBoxColumn1
        '
        Me.TbSubRuleNameDataGridViewTextBoxColumn1.DataPropertyName = "tbSubRuleName"
        Me.TbSubRuleNameDataGridViewTextBoxColumn1.HeaderText = "tbSubRuleName"
        Me.TbSubRuleNameDataGridViewTextBoxColumn1.Name = "TbSubRuleNameDataGridViewTextBoxColumn1"
        '
        'TbServiceNoDataGridViewTextBoxColumn1
        '
        Me.TbServiceNoDataGridViewTextBoxColumn1.DataPropertyName = "tbServiceNo"
        Me.TbServiceNoDataGridViewTextBoxColumn1.HeaderText = "tbServiceNo"
        Me.TbServiceNoDataGridViewTextBoxColumn1.Name = "TbServiceNoDataGridViewTextBoxColumn1"
        '
        'TbSubRuleDataGridViewTextBoxColumn1
        '
        Me.TbSubRuleDataGridViewTextBoxColumn1.DataPropertyName = "tbSubRule"
        Me.TbSubRuleDataGridViewTextBoxColumn1.HeaderText = "tbSubRule"
        Me.TbSubRuleDataGridViewTextBoxColumn1.Name = "TbSubRuleDataGridViewTextBoxColumn1"
        '
        'FKSchemeIdDataGridViewTextBoxColumn
        '
        Me.FKSchemeIdDataGridViewTextBoxColumn.DataPropertyName = "FK_SchemeId"
        Me.FKSchemeIdDataGridViewTextBoxColumn.HeaderText = "FK_SchemeId"
        Me.FKSchemeIdDataGridViewTextBoxColumn.Name = "FKSchemeIdDataGridViewTextBoxColumn"
        '
        'IDRuleHeaderDataGridViewTextBoxColumn
        '
        Me.IDRuleHeaderDataGridViewTextBoxColumn.DataPropertyName = "ID_RuleHeader"
        Me.IDRuleHeaderDataGridViewTextBoxColumn.HeaderText = "ID_RuleHeader"
        Me.IDRuleHeaderDataGridViewTextBoxColumn.Name = "IDRuleHeaderDataGridViewTextBoxColumn"
        '
        'IDRuleDetailDataGridViewTextBoxColumn
        '
        Me.IDRuleDetailDataGridViewTextBoxColumn.DataPropertyName = "ID_RuleDetail"
        Me.IDRuleDetailDataGridViewTextBoxColumn.HeaderText = "ID_RuleDetail"
        Me.IDRuleDetailDataGridViewTextBoxColumn.Name = "IDRuleDetailDataGridViewTextBoxColumn"
        '
        'frmRuleMainGrid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1343, 789)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Menustrip_AdminRules)
        Me.Controls.Add(Me.DataGridView3)
        Me.MainMenuStrip = Me.Menustrip_AdminRules
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frmRuleMainGrid"
        Me.Text = "Rules Main Grid"
        Me.Menustrip_AdminRules.ResumeLayout(False)
        Me.Menustrip_AdminRules.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.LstRuleViewBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRules, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsScheme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.TblRuleDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.LstRuleViewBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
