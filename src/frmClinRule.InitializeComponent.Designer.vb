Partial Class frmClinRule
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DsClinRules = New RenvaTro.dsClinRules()
        Me.LstDistinctTariffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TTariffCodeDataGridViewTextBoxColumn = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        Me.DesDataGridViewTextBoxColumn = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ShowAllLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FilterStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TblClinRuleTableAdapter1 = New RenvaTro.dsClinRulesTableAdapters.tblClinRuleTableAdapter()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TblValueListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblValueListTableAdapter = New RenvaTro.dsClinRulesTableAdapters.tblValueListTableAdapter()
        Me.TblValueListBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblValueListBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Panel152 = New System.Windows.Forms.Panel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TblValueListBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.TblValueListBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClinRulesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel153 = New System.Windows.Forms.Panel()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel156 = New System.Windows.Forms.Panel()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel154 = New System.Windows.Forms.Panel()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TblClinRuleAddInfoTableAdapter1 = New RenvaTro.dsClinRulesTableAdapters.tblClinRuleAddInfoTableAdapter()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.CheckBoxPCL = New System.Windows.Forms.CheckBox()
        Me.Panel158 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tDes1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LstDistinctTariffNoSchemeTableAdapter = New RenvaTro.dsClinRulesTableAdapters.lstDistinctTariffNoSchemeTableAdapter()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel155 = New System.Windows.Forms.Panel()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.LstTariffValidationTableAdapter1 = New RenvaTro.dsClinRulesTableAdapters.lstTariffValidationTableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.DataGridView3 = New RenvaTro.RowValidatingDataGridView()
        Me.Panel157 = New System.Windows.Forms.Panel()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.IdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKTariffIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TTariffCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TCRTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKDiciplineIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TRuleDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TParm1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TParm2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TParm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TParm4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TParm5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tparm6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tparm7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TParm8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKMesCodeIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNormalMessageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOverideMessageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel152.SuspendLayout()
        Me.Panel153.SuspendLayout()
        Me.Panel156.SuspendLayout()
        Me.Panel154.SuspendLayout()
        Me.Panel158.SuspendLayout()
        Me.Panel155.SuspendLayout()
        Me.Panel157.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClinRules, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstDistinctTariffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblValueListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblValueListBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblValueListBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblValueListBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblValueListBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClinRulesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'DsClinRules
        Me.DsClinRules.DataSetName = "dsClinRules"
        Me.DsClinRules.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'LstDistinctTariffBindingSource
        Me.LstDistinctTariffBindingSource.DataMember = "lstDistinctTariffNoScheme"
        Me.LstDistinctTariffBindingSource.DataSource = Me.DsClinRules
        'DsClinRulesBindingSource
        Me.DsClinRulesBindingSource.DataMember = "tblClinRule"
        Me.DsClinRulesBindingSource.DataSource = Me.DsClinRules
        'TblValueListBindingSource
        Me.TblValueListBindingSource.DataMember = "tblValueList"
        Me.TblValueListBindingSource.DataSource = Me.DsClinRules
        'TblValueListBindingSource1
        Me.TblValueListBindingSource1.DataMember = "tblValueList"
        Me.TblValueListBindingSource1.DataSource = Me.DsClinRules
        'TblValueListBindingSource2
        Me.TblValueListBindingSource2.DataMember = "tblValueList"
        Me.TblValueListBindingSource2.DataSource = Me.DsClinRules
        'TblValueListBindingSource3
        Me.TblValueListBindingSource3.DataMember = "tblValueList"
        Me.TblValueListBindingSource3.DataSource = Me.DsClinRules
        'TblValueListBindingSource4
        Me.TblValueListBindingSource4.DataMember = "tblValueList"
        Me.TblValueListBindingSource4.DataSource = Me.DsClinRules
        'TblClinRuleTableAdapter1
        Me.TblClinRuleTableAdapter1.ClearBeforeFill = True
        'TblValueListTableAdapter
        Me.TblValueListTableAdapter.ClearBeforeFill = True
        'TblClinRuleAddInfoTableAdapter1
        Me.TblClinRuleAddInfoTableAdapter1.ClearBeforeFill = True
        'LstTariffValidationTableAdapter1
        Me.LstTariffValidationTableAdapter1.ClearBeforeFill = True
        'LstDistinctTariffNoSchemeTableAdapter
        Me.LstDistinctTariffNoSchemeTableAdapter.ClearBeforeFill = True
        'ErrorProvider1
        Me.ErrorProvider1.ContainerControl = Me
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Select a tariff"
        'DataGridView1
        Me.DataGridView1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TTariffCodeDataGridViewTextBoxColumn, Me.DesDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.LstDistinctTariffBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 46)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(298, 520)
        Me.DataGridView1.TabIndex = 0
        'TTariffCodeDataGridViewTextBoxColumn
        Me.TTariffCodeDataGridViewTextBoxColumn.DataPropertyName = "tTariffCode"
        Me.TTariffCodeDataGridViewTextBoxColumn.HeaderText = "Tariff Code"
        Me.TTariffCodeDataGridViewTextBoxColumn.Name = "TTariffCodeDataGridViewTextBoxColumn"
        Me.TTariffCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.TTariffCodeDataGridViewTextBoxColumn.Width = 80
        'DesDataGridViewTextBoxColumn
        Me.DesDataGridViewTextBoxColumn.DataPropertyName = "Des"
        Me.DesDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DesDataGridViewTextBoxColumn.Name = "DesDataGridViewTextBoxColumn"
        Me.DesDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DesDataGridViewTextBoxColumn.ReadOnly = True
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(316, 9)
        Me.Label40.Name = "Label40"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(316, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Select the rule types to add (Ctrl+click selects more than one)"
        Me.Label2.Visible = False
        'DataGridView2
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.tDes1, Me.tValue})
        Me.DataGridView2.DataSource = Me.TblValueListBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(316, 46)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(400, 300)
        Me.DataGridView2.TabIndex = 1
        Me.DataGridView2.Visible = False
        'IdDataGridViewTextBoxColumn
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        'tDes1
        Me.tDes1.DataPropertyName = "tDes1"
        Me.tDes1.HeaderText = "Description"
        Me.tDes1.Name = "tDes1"
        Me.tDes1.Width = 200
        'tValue
        Me.tValue.DataPropertyName = "tValue"
        Me.tValue.HeaderText = "Rule type"
        Me.tValue.Name = "tValue"
        Me.tValue.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        'Button1
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Location = New System.Drawing.Point(316, 352)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Add selected rules"
        Me.Button1.Visible = False
        'Button3
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Location = New System.Drawing.Point(442, 352)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Cancel"
        Me.Button3.Visible = False
        'Button2
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Location = New System.Drawing.Point(400, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Save"
        Me.Button2.Visible = False
        'DataGridView3
        Me.DataGridView3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn1, Me.FKTariffIDDataGridViewTextBoxColumn, Me.TTariffCodeDataGridViewTextBoxColumn1, Me.TCRTypeDataGridViewTextBoxColumn, Me.TParm1DataGridViewTextBoxColumn, Me.TParm2DataGridViewTextBoxColumn, Me.TParm3DataGridViewTextBoxColumn, Me.TParm4DataGridViewTextBoxColumn, Me.TParm5DataGridViewTextBoxColumn, Me.Tparm6DataGridViewTextBoxColumn, Me.Tparm7DataGridViewTextBoxColumn, Me.TParm8DataGridViewTextBoxColumn, Me.TRuleDescDataGridViewTextBoxColumn, Me.FKDiciplineIDDataGridViewTextBoxColumn, Me.TStatusDataGridViewTextBoxColumn, Me.FKMesCodeIDDataGridViewTextBoxColumn, Me.TNormalMessageDataGridViewTextBoxColumn, Me.TOverideMessageDataGridViewTextBoxColumn})
        Me.DataGridView3.DataSource = Me.DsClinRulesBindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(316, 46)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(670, 520)
        Me.DataGridView3.TabIndex = 5
        'IdDataGridViewTextBoxColumn1
        Me.IdDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IdDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IdDataGridViewTextBoxColumn1.Name = "IdDataGridViewTextBoxColumn1"
        Me.IdDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn1.Visible = False
        'FKTariffIDDataGridViewTextBoxColumn
        Me.FKTariffIDDataGridViewTextBoxColumn.DataPropertyName = "FK_TariffID"
        Me.FKTariffIDDataGridViewTextBoxColumn.HeaderText = "FK_TariffID"
        Me.FKTariffIDDataGridViewTextBoxColumn.Name = "FKTariffIDDataGridViewTextBoxColumn"
        Me.FKTariffIDDataGridViewTextBoxColumn.Visible = False
        'TTariffCodeDataGridViewTextBoxColumn1
        Me.TTariffCodeDataGridViewTextBoxColumn1.DataPropertyName = "tTariffCode"
        Me.TTariffCodeDataGridViewTextBoxColumn1.HeaderText = "Tariff Code"
        Me.TTariffCodeDataGridViewTextBoxColumn1.Name = "TTariffCodeDataGridViewTextBoxColumn1"
        Me.TTariffCodeDataGridViewTextBoxColumn1.ReadOnly = True
        'TCRTypeDataGridViewTextBoxColumn
        Me.TCRTypeDataGridViewTextBoxColumn.DataPropertyName = "tCRType"
        Me.TCRTypeDataGridViewTextBoxColumn.HeaderText = "Rule Type"
        Me.TCRTypeDataGridViewTextBoxColumn.Name = "TCRTypeDataGridViewTextBoxColumn"
        Me.TCRTypeDataGridViewTextBoxColumn.ReadOnly = True
        'TParm1DataGridViewTextBoxColumn
        Me.TParm1DataGridViewTextBoxColumn.DataPropertyName = "tParm1"
        Me.TParm1DataGridViewTextBoxColumn.HeaderText = "Parm1"
        Me.TParm1DataGridViewTextBoxColumn.Name = "TParm1DataGridViewTextBoxColumn"
        'TParm2DataGridViewTextBoxColumn
        Me.TParm2DataGridViewTextBoxColumn.DataPropertyName = "tParm2"
        Me.TParm2DataGridViewTextBoxColumn.HeaderText = "Parm2"
        Me.TParm2DataGridViewTextBoxColumn.Name = "TParm2DataGridViewTextBoxColumn"
        'TParm3DataGridViewTextBoxColumn
        Me.TParm3DataGridViewTextBoxColumn.DataPropertyName = "tParm3"
        Me.TParm3DataGridViewTextBoxColumn.HeaderText = "Parm3"
        Me.TParm3DataGridViewTextBoxColumn.Name = "TParm3DataGridViewTextBoxColumn"
        'TParm4DataGridViewTextBoxColumn
        Me.TParm4DataGridViewTextBoxColumn.DataPropertyName = "tParm4"
        Me.TParm4DataGridViewTextBoxColumn.HeaderText = "Parm4"
        Me.TParm4DataGridViewTextBoxColumn.Name = "TParm4DataGridViewTextBoxColumn"
        'TParm5DataGridViewTextBoxColumn
        Me.TParm5DataGridViewTextBoxColumn.DataPropertyName = "tParm5"
        Me.TParm5DataGridViewTextBoxColumn.HeaderText = "Parm5"
        Me.TParm5DataGridViewTextBoxColumn.Name = "TParm5DataGridViewTextBoxColumn"
        'Tparm6DataGridViewTextBoxColumn
        Me.Tparm6DataGridViewTextBoxColumn.DataPropertyName = "tparm6"
        Me.Tparm6DataGridViewTextBoxColumn.HeaderText = "Parm6"
        Me.Tparm6DataGridViewTextBoxColumn.Name = "Tparm6DataGridViewTextBoxColumn"
        'Tparm7DataGridViewTextBoxColumn
        Me.Tparm7DataGridViewTextBoxColumn.DataPropertyName = "tparm7"
        Me.Tparm7DataGridViewTextBoxColumn.HeaderText = "Parm7"
        Me.Tparm7DataGridViewTextBoxColumn.Name = "Tparm7DataGridViewTextBoxColumn"
        'TParm8DataGridViewTextBoxColumn
        Me.TParm8DataGridViewTextBoxColumn.DataPropertyName = "tParm8"
        Me.TParm8DataGridViewTextBoxColumn.HeaderText = "Parm8"
        Me.TParm8DataGridViewTextBoxColumn.Name = "TParm8DataGridViewTextBoxColumn"
        'TRuleDescDataGridViewTextBoxColumn
        Me.TRuleDescDataGridViewTextBoxColumn.DataPropertyName = "tRuleDesc"
        Me.TRuleDescDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.TRuleDescDataGridViewTextBoxColumn.Name = "TRuleDescDataGridViewTextBoxColumn"
        'FKDiciplineIDDataGridViewTextBoxColumn
        Me.FKDiciplineIDDataGridViewTextBoxColumn.DataPropertyName = "FK_AddInfoID"
        Me.FKDiciplineIDDataGridViewTextBoxColumn.HeaderText = "FK_AddInfoID"
        Me.FKDiciplineIDDataGridViewTextBoxColumn.Name = "FKDiciplineIDDataGridViewTextBoxColumn"
        Me.FKDiciplineIDDataGridViewTextBoxColumn.Visible = False
        'TStatusDataGridViewTextBoxColumn
        Me.TStatusDataGridViewTextBoxColumn.DataPropertyName = "tStatus"
        Me.TStatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.TStatusDataGridViewTextBoxColumn.Name = "TStatusDataGridViewTextBoxColumn"
        'FKMesCodeIDDataGridViewTextBoxColumn
        Me.FKMesCodeIDDataGridViewTextBoxColumn.DataPropertyName = "FK_MesCodeID"
        Me.FKMesCodeIDDataGridViewTextBoxColumn.HeaderText = "FK_MesCodeID"
        Me.FKMesCodeIDDataGridViewTextBoxColumn.Name = "FKMesCodeIDDataGridViewTextBoxColumn"
        Me.FKMesCodeIDDataGridViewTextBoxColumn.Visible = False
        'TNormalMessageDataGridViewTextBoxColumn
        Me.TNormalMessageDataGridViewTextBoxColumn.DataPropertyName = "tNormalMessage"
        Me.TNormalMessageDataGridViewTextBoxColumn.HeaderText = "Message Code"
        Me.TNormalMessageDataGridViewTextBoxColumn.Name = "TNormalMessageDataGridViewTextBoxColumn"
        'TOverideMessageDataGridViewTextBoxColumn
        Me.TOverideMessageDataGridViewTextBoxColumn.DataPropertyName = "tOverideMessage"
        Me.TOverideMessageDataGridViewTextBoxColumn.HeaderText = "Override Message"
        Me.TOverideMessageDataGridViewTextBoxColumn.Name = "TOverideMessageDataGridViewTextBoxColumn"
        'TextBox17
        Me.TextBox17.Multiline = True
        Me.TextBox17.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox17.Location = New System.Drawing.Point(400, 300)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(300, 120)
        Me.TextBox17.TabIndex = 6
        Me.TextBox17.Visible = False
        'StatusStrip1
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilterStatusLabel, Me.ShowAllLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 578)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1000, 22)
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        'FilterStatusLabel
        Me.FilterStatusLabel.Name = "FilterStatusLabel"
        Me.FilterStatusLabel.Size = New System.Drawing.Size(0, 17)
        Me.FilterStatusLabel.Visible = False
        'ShowAllLabel
        Me.ShowAllLabel.IsLink = True
        Me.ShowAllLabel.Name = "ShowAllLabel"
        Me.ShowAllLabel.Size = New System.Drawing.Size(53, 17)
        Me.ShowAllLabel.Text = "Show &All"
        Me.ShowAllLabel.Visible = False
        'Panel152
        Me.Panel152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel152.Controls.Add(Me.Label49)
        Me.Panel152.Controls.Add(Me.Label3)
        Me.Panel152.Controls.Add(Me.Label5)
        Me.Panel152.Controls.Add(Me.ComboBox1)
        Me.Panel152.Controls.Add(Me.Label4)
        Me.Panel152.Controls.Add(Me.TextBox1)
        Me.Panel152.Controls.Add(Me.Label6)
        Me.Panel152.Controls.Add(Me.ComboBox2)
        Me.Panel152.Controls.Add(Me.Label7)
        Me.Panel152.Controls.Add(Me.TextBox2)
        Me.Panel152.Controls.Add(Me.Label9)
        Me.Panel152.Controls.Add(Me.Label8)
        Me.Panel152.Controls.Add(Me.CheckBox2)
        Me.Panel152.Controls.Add(Me.TextBox3)
        Me.Panel152.Controls.Add(Me.CheckBox1)
        Me.Panel152.Location = New System.Drawing.Point(400, 53)
        Me.Panel152.Name = "Panel152"
        Me.Panel152.Size = New System.Drawing.Size(300, 250)
        Me.Panel152.TabIndex = 8
        Me.Panel152.Visible = False
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label49.Location = New System.Drawing.Point(282, 3)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "X"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Age Restriction"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Patient must be"
        'ComboBox1
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Less Than", "More Than", "Less Than or equal to", "More Than or equal to"})
        Me.ComboBox1.Location = New System.Drawing.Point(120, 30)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox1.TabIndex = 0
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Age"
        'TextBox1
        Me.TextBox1.Location = New System.Drawing.Point(120, 56)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox1.TabIndex = 1
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Age unit"
        'ComboBox2
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Days", "Weeks", "Months", "Years"})
        Me.ComboBox2.Location = New System.Drawing.Point(120, 82)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox2.TabIndex = 2
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Message code"
        'TextBox2
        Me.TextBox2.Location = New System.Drawing.Point(120, 108)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(60, 20)
        Me.TextBox2.TabIndex = 3
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 134)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Message:"
        'Label8
        Me.Label8.Location = New System.Drawing.Point(6, 150)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(288, 30)
        'CheckBox2
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Location = New System.Drawing.Point(6, 186)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "Override message"
        'TextBox3
        Me.TextBox3.Location = New System.Drawing.Point(120, 186)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(170, 20)
        Me.TextBox3.TabIndex = 5
        Me.TextBox3.Visible = False
        'CheckBox1
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Visible = False
        'Panel153
        Me.Panel153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel153.Controls.Add(Me.Label50)
        Me.Panel153.Controls.Add(Me.Label10)
        Me.Panel153.Controls.Add(Me.Label15)
        Me.Panel153.Controls.Add(Me.TextBox6)
        Me.Panel153.Controls.Add(Me.CheckBox5)
        Me.Panel153.Controls.Add(Me.Label12)
        Me.Panel153.Controls.Add(Me.ComboBox4)
        Me.Panel153.Controls.Add(Me.Label13)
        Me.Panel153.Controls.Add(Me.TextBox5)
        Me.Panel153.Controls.Add(Me.Label14)
        Me.Panel153.Controls.Add(Me.ComboBox3)
        Me.Panel153.Controls.Add(Me.CheckBoxPCL)
        Me.Panel153.Controls.Add(Me.Label17)
        Me.Panel153.Controls.Add(Me.TextBox7)
        Me.Panel153.Controls.Add(Me.Label16)
        Me.Panel153.Controls.Add(Me.Label11)
        Me.Panel153.Controls.Add(Me.TextBox4)
        Me.Panel153.Controls.Add(Me.CheckBox3)
        Me.Panel153.Controls.Add(Me.CheckBox4)
        Me.Panel153.Controls.Add(Me.Label56)
        Me.Panel153.Location = New System.Drawing.Point(400, 53)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(300, 250)
        Me.Panel153.TabIndex = 9
        Me.Panel153.Visible = False
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label50.Location = New System.Drawing.Point(282, 3)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "X"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Combination validations"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 33)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Not together with"
        'TextBox6
        Me.TextBox6.Location = New System.Drawing.Point(120, 30)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(140, 20)
        Me.TextBox6.TabIndex = 0
        'CheckBox5
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox5.Location = New System.Drawing.Point(266, 32)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.TabIndex = 1
        Me.CheckBox5.Text = "..."
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 59)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Trailing period"
        'ComboBox4
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox4.Location = New System.Drawing.Point(120, 56)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox4.TabIndex = 2
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 85)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Period"
        'TextBox5
        Me.TextBox5.Location = New System.Drawing.Point(120, 82)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(60, 20)
        Me.TextBox5.TabIndex = 3
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 111)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Period unit"
        'ComboBox3
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Days", "Weeks", "Months", "Years"})
        Me.ComboBox3.Location = New System.Drawing.Point(120, 108)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox3.TabIndex = 4
        'CheckBoxPCL
        Me.CheckBoxPCL.AutoSize = True
        Me.CheckBoxPCL.UseVisualStyleBackColor = True
        Me.CheckBoxPCL.Location = New System.Drawing.Point(120, 134)
        Me.CheckBoxPCL.Name = "CheckBoxPCL"
        Me.CheckBoxPCL.TabIndex = 5
        Me.CheckBoxPCL.Text = "Restriction per claim"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 163)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Message code"
        'TextBox7
        Me.TextBox7.Location = New System.Drawing.Point(120, 160)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(60, 20)
        Me.TextBox7.TabIndex = 6
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 186)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Message:"
        'Label11
        Me.Label11.Location = New System.Drawing.Point(6, 202)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(288, 30)
        'TextBox4
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Visible = False
        'CheckBox3
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Visible = False
        'CheckBox4
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Visible = False
        'Label56
        Me.Label56.Name = "Label56"
        Me.Label56.Visible = False
        'Panel154
        Me.Panel154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel154.Controls.Add(Me.Label51)
        Me.Panel154.Controls.Add(Me.Label21)
        Me.Panel154.Controls.Add(Me.Label26)
        Me.Panel154.Controls.Add(Me.TextBox12)
        Me.Panel154.Controls.Add(Me.Label27)
        Me.Panel154.Controls.Add(Me.TextBox19)
        Me.Panel154.Controls.Add(Me.Label28)
        Me.Panel154.Controls.Add(Me.ComboBox7)
        Me.Panel154.Controls.Add(Me.Label45)
        Me.Panel154.Controls.Add(Me.ComboBox8)
        Me.Panel154.Controls.Add(Me.Label29)
        Me.Panel154.Controls.Add(Me.TextBox11)
        Me.Panel154.Controls.Add(Me.Label30)
        Me.Panel154.Controls.Add(Me.Label23)
        Me.Panel154.Controls.Add(Me.TextBox10)
        Me.Panel154.Controls.Add(Me.CheckBox6)
        Me.Panel154.Controls.Add(Me.CheckBox9)
        Me.Panel154.Location = New System.Drawing.Point(400, 53)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(300, 250)
        Me.Panel154.TabIndex = 10
        Me.Panel154.Visible = False
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label51.Location = New System.Drawing.Point(282, 3)
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "X"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 5)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Quantity Restrictions"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 33)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Maximum quantity"
        'TextBox12
        Me.TextBox12.Location = New System.Drawing.Point(120, 30)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(60, 20)
        Me.TextBox12.TabIndex = 0
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 59)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Every"
        'TextBox19
        Me.TextBox19.Location = New System.Drawing.Point(120, 56)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(60, 20)
        Me.TextBox19.TabIndex = 1
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 85)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Period unit"
        'ComboBox7
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Days", "Weeks", "Months", "Years"})
        Me.ComboBox7.Location = New System.Drawing.Point(120, 82)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox7.TabIndex = 2
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 111)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "Per"
        'ComboBox8
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(120, 108)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox8.TabIndex = 3
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 137)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Message code"
        'TextBox11
        Me.TextBox11.Location = New System.Drawing.Point(120, 134)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(60, 20)
        Me.TextBox11.TabIndex = 4
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 160)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Message:"
        'Label23
        Me.Label23.Location = New System.Drawing.Point(6, 176)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(288, 30)
        'TextBox10
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Visible = False
        'CheckBox6
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Visible = False
        'CheckBox9
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Visible = False
        'Panel155
        Me.Panel155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel155.Controls.Add(Me.Label52)
        Me.Panel155.Controls.Add(Me.Label31)
        Me.Panel155.Controls.Add(Me.Label55)
        Me.Panel155.Controls.Add(Me.ComboBox11)
        Me.Panel155.Controls.Add(Me.Label37)
        Me.Panel155.Controls.Add(Me.TextBox16)
        Me.Panel155.Controls.Add(Me.CheckBox10)
        Me.Panel155.Controls.Add(Me.Label34)
        Me.Panel155.Controls.Add(Me.TextBox15)
        Me.Panel155.Controls.Add(Me.Label35)
        Me.Panel155.Controls.Add(Me.ComboBox9)
        Me.Panel155.Controls.Add(Me.Label32)
        Me.Panel155.Controls.Add(Me.TextBox13)
        Me.Panel155.Controls.Add(Me.Label38)
        Me.Panel155.Controls.Add(Me.Label33)
        Me.Panel155.Controls.Add(Me.TextBox14)
        Me.Panel155.Controls.Add(Me.CheckBox11)
        Me.Panel155.Controls.Add(Me.CheckBox12)
        Me.Panel155.Controls.Add(Me.ComboBox10)
        Me.Panel155.Controls.Add(Me.Label36)
        Me.Panel155.Location = New System.Drawing.Point(400, 53)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(300, 250)
        Me.Panel155.TabIndex = 11
        Me.Panel155.Visible = False
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label52.Location = New System.Drawing.Point(282, 3)
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "X"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 5)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Other Restrictions"
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 33)
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "Rule"
        'ComboBox11
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"Must be with", "Must follow", "Must be with of follow"})
        Me.ComboBox11.Location = New System.Drawing.Point(120, 30)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox11.TabIndex = 0
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 59)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "Tariff codes"
        'TextBox16
        Me.TextBox16.Location = New System.Drawing.Point(120, 56)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(140, 20)
        Me.TextBox16.TabIndex = 1
        'CheckBox10
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.UseVisualStyleBackColor = True
        Me.CheckBox10.Location = New System.Drawing.Point(266, 58)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.TabIndex = 2
        Me.CheckBox10.Text = "..."
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 85)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Period"
        'TextBox15
        Me.TextBox15.Location = New System.Drawing.Point(120, 82)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(60, 20)
        Me.TextBox15.TabIndex = 3
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 111)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Period unit"
        'ComboBox9
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Days", "Weeks", "Months", "Years"})
        Me.ComboBox9.Location = New System.Drawing.Point(120, 108)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox9.TabIndex = 4
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 137)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "Message code"
        'TextBox13
        Me.TextBox13.Location = New System.Drawing.Point(120, 134)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(60, 20)
        Me.TextBox13.TabIndex = 5
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 160)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "Message:"
        'Label33
        Me.Label33.Location = New System.Drawing.Point(6, 176)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(288, 30)
        'TextBox14
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Visible = False
        'CheckBox11
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Visible = False
        'CheckBox12
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Visible = False
        'ComboBox10
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Visible = False
        'Label36
        Me.Label36.Name = "Label36"
        Me.Label36.Visible = False
        'Panel156
        Me.Panel156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel156.Controls.Add(Me.Label53)
        Me.Panel156.Controls.Add(Me.Label18)
        Me.Panel156.Controls.Add(Me.Label22)
        Me.Panel156.Controls.Add(Me.ComboBox5)
        Me.Panel156.Controls.Add(Me.Label24)
        Me.Panel156.Controls.Add(Me.ComboBox6)
        Me.Panel156.Controls.Add(Me.Label39)
        Me.Panel156.Controls.Add(Me.TextBox18)
        Me.Panel156.Controls.Add(Me.Label19)
        Me.Panel156.Controls.Add(Me.TextBox8)
        Me.Panel156.Controls.Add(Me.Label25)
        Me.Panel156.Controls.Add(Me.Label20)
        Me.Panel156.Controls.Add(Me.TextBox9)
        Me.Panel156.Controls.Add(Me.CheckBox7)
        Me.Panel156.Controls.Add(Me.CheckBox8)
        Me.Panel156.Location = New System.Drawing.Point(400, 53)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(300, 250)
        Me.Panel156.TabIndex = 12
        Me.Panel156.Visible = False
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label53.Location = New System.Drawing.Point(282, 3)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "X"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Requirement validation"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 33)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Tooth number required"
        'ComboBox5
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox5.Location = New System.Drawing.Point(150, 30)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox5.TabIndex = 0
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 59)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Authority required"
        'ComboBox6
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox6.Location = New System.Drawing.Point(150, 56)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox6.TabIndex = 1
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 85)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "Valid teeth"
        'TextBox18
        Me.TextBox18.Location = New System.Drawing.Point(120, 82)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(140, 20)
        Me.TextBox18.TabIndex = 2
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 111)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Message code"
        'TextBox8
        Me.TextBox8.Location = New System.Drawing.Point(120, 108)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(60, 20)
        Me.TextBox8.TabIndex = 3
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 134)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Message:"
        'Label20
        Me.Label20.Location = New System.Drawing.Point(6, 150)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(288, 30)
        'TextBox9
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Visible = False
        'CheckBox7
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Visible = False
        'CheckBox8
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Visible = False
        'Panel157
        Me.Panel157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel157.Controls.Add(Me.Label54)
        Me.Panel157.Controls.Add(Me.Label41)
        Me.Panel157.Controls.Add(Me.Label47)
        Me.Panel157.Controls.Add(Me.TextBox23)
        Me.Panel157.Controls.Add(Me.CheckBox13)
        Me.Panel157.Controls.Add(Me.Label48)
        Me.Panel157.Controls.Add(Me.TextBox24)
        Me.Panel157.Controls.Add(Me.CheckBox16)
        Me.Panel157.Controls.Add(Me.Label44)
        Me.Panel157.Controls.Add(Me.TextBox22)
        Me.Panel157.Controls.Add(Me.CheckBox17)
        Me.Panel157.Controls.Add(Me.Label42)
        Me.Panel157.Controls.Add(Me.TextBox20)
        Me.Panel157.Controls.Add(Me.Label46)
        Me.Panel157.Controls.Add(Me.Label43)
        Me.Panel157.Controls.Add(Me.TextBox21)
        Me.Panel157.Controls.Add(Me.CheckBox14)
        Me.Panel157.Controls.Add(Me.CheckBox15)
        Me.Panel157.Location = New System.Drawing.Point(400, 53)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(300, 250)
        Me.Panel157.TabIndex = 13
        Me.Panel157.Visible = False
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label54.Location = New System.Drawing.Point(282, 3)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "X"
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(6, 5)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "Laboratory Restrictions"
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 33)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "Lab codes"
        'TextBox23
        Me.TextBox23.Location = New System.Drawing.Point(120, 30)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(140, 20)
        Me.TextBox23.TabIndex = 0
        'CheckBox13
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.UseVisualStyleBackColor = True
        Me.CheckBox13.Location = New System.Drawing.Point(266, 32)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.TabIndex = 1
        Me.CheckBox13.Text = "..."
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 59)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "Lab add-on codes"
        'TextBox24
        Me.TextBox24.Location = New System.Drawing.Point(120, 56)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(140, 20)
        Me.TextBox24.TabIndex = 2
        'CheckBox16
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.UseVisualStyleBackColor = True
        Me.CheckBox16.Location = New System.Drawing.Point(266, 58)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.TabIndex = 3
        Me.CheckBox16.Text = "..."
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 85)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "Not together"
        'TextBox22
        Me.TextBox22.Location = New System.Drawing.Point(120, 82)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(140, 20)
        Me.TextBox22.TabIndex = 4
        'CheckBox17
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.UseVisualStyleBackColor = True
        Me.CheckBox17.Location = New System.Drawing.Point(266, 84)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.TabIndex = 5
        Me.CheckBox17.Text = "..."
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 111)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "Message code"
        'TextBox20
        Me.TextBox20.Location = New System.Drawing.Point(120, 108)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(60, 20)
        Me.TextBox20.TabIndex = 6
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 134)
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "Message:"
        'Label43
        Me.Label43.Location = New System.Drawing.Point(6, 150)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(288, 30)
        'TextBox21
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Visible = False
        'CheckBox14
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Visible = False
        'CheckBox15
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Visible = False
        'Panel158
        Me.Panel158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel158.Controls.Add(Me.Label57)
        Me.Panel158.Controls.Add(Me.Label58)
        Me.Panel158.Controls.Add(Me.TextBox28)
        Me.Panel158.Controls.Add(Me.Label59)
        Me.Panel158.Controls.Add(Me.ComboBox14)
        Me.Panel158.Controls.Add(Me.Label64)
        Me.Panel158.Controls.Add(Me.TextBox25)
        Me.Panel158.Controls.Add(Me.TextBox26)
        Me.Panel158.Controls.Add(Me.TextBox27)
        Me.Panel158.Controls.Add(Me.CheckBox18)
        Me.Panel158.Controls.Add(Me.Label60)
        Me.Panel158.Controls.Add(Me.Label61)
        Me.Panel158.Controls.Add(Me.Label62)
        Me.Panel158.Controls.Add(Me.Label63)
        Me.Panel158.Location = New System.Drawing.Point(400, 53)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(300, 250)
        Me.Panel158.TabIndex = 14
        Me.Panel158.Visible = False
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(6, 5)
        Me.Label57.Name = "Label57"
        Me.Label57.Text = "Tariff per Type"
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 33)
        Me.Label58.Name = "Label58"
        Me.Label58.Text = "Tariff code"
        'TextBox28
        Me.TextBox28.Location = New System.Drawing.Point(120, 30)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(80, 20)
        Me.TextBox28.TabIndex = 0
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(6, 59)
        Me.Label59.Name = "Label59"
        Me.Label59.Text = "Type"
        'ComboBox14
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(120, 56)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox14.TabIndex = 1
        'Label64
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 85)
        Me.Label64.Name = "Label64"
        Me.Label64.Text = "Tariff codes"
        'TextBox25
        Me.TextBox25.Location = New System.Drawing.Point(120, 82)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(140, 20)
        Me.TextBox25.TabIndex = 2
        'TextBox26
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Visible = False
        'TextBox27
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Visible = False
        'CheckBox18
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Visible = False
        'Label60
        Me.Label60.Name = "Label60"
        Me.Label60.Visible = False
        'Label61
        Me.Label61.Name = "Label61"
        Me.Label61.Visible = False
        'Label62
        Me.Label62.Name = "Label62"
        Me.Label62.Visible = False
        'Label63
        Me.Label63.Name = "Label63"
        Me.Label63.Visible = False
        'frmClinRule
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel152)
        Me.Controls.Add(Me.Panel153)
        Me.Controls.Add(Me.Panel154)
        Me.Controls.Add(Me.Panel155)
        Me.Controls.Add(Me.Panel156)
        Me.Controls.Add(Me.Panel157)
        Me.Controls.Add(Me.Panel158)
        Me.Name = "frmClinRule"
        Me.Text = "Clinical Rule Management"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClinRules, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstDistinctTariffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblValueListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblValueListBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblValueListBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblValueListBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblValueListBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClinRulesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel152.ResumeLayout(False)
        Me.Panel152.PerformLayout()
        Me.Panel153.ResumeLayout(False)
        Me.Panel153.PerformLayout()
        Me.Panel156.ResumeLayout(False)
        Me.Panel156.PerformLayout()
        Me.Panel154.ResumeLayout(False)
        Me.Panel154.PerformLayout()
        Me.Panel158.ResumeLayout(False)
        Me.Panel158.PerformLayout()
        Me.Panel155.ResumeLayout(False)
        Me.Panel155.PerformLayout()
        Me.Panel157.ResumeLayout(False)
        Me.Panel157.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
