<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddRule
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddRule))
        Me.MenuStrip3 = New System.Windows.Forms.MenuStrip()
        Me.tsmiAddNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiCancel = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ShowAllLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FilterStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DataGridView1 = New RenvaTro.RowValidatingDataGridView()
        Me.id_Header = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID_Details = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tSchemeCode = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TblSchemeTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRules = New RenvaTro.dsRules()
        Me.tSchemeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tOtionName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbRuleCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbSubRule = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbRuleNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbService = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbProvPlanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbServiceName = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.rdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cm_AddRule = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmiCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmiPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmiDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmiCancel = New System.Windows.Forms.ToolStripMenuItem()
        Me.LstRuleViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblRuleDetailTableAdapter1 = New RenvaTro.dsRulesTableAdapters.tblRuleDetailTableAdapter()
        Me.TblRuleHeaderTableAdapter1 = New RenvaTro.dsRulesTableAdapters.tblRuleHeaderTableAdapter()
        Me.LstRuleDetailsTableAdapter1 = New RenvaTro.dsRulesTableAdapters.lstRuleDetailsTableAdapter()
        Me.LstRuleViewTableAdapter1 = New RenvaTro.dsRulesTableAdapters.lstRuleViewTableAdapter()
        Me.TblSchemeTableTableAdapter = New RenvaTro.dsRulesTableAdapters.tblSchemeTableTableAdapter()
        Me.MenuStrip3.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSchemeTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRules, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm_AddRule.SuspendLayout()
        CType(Me.LstRuleViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip3
        '
        Me.MenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAddNew, Me.tsmiCopy, Me.tsmiCancel})
        Me.MenuStrip3.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip3.Name = "MenuStrip3"
        Me.MenuStrip3.Padding = New System.Windows.Forms.Padding(5, 2, 0, 2)
        Me.MenuStrip3.Size = New System.Drawing.Size(1343, 26)
        Me.MenuStrip3.TabIndex = 0
        Me.MenuStrip3.Text = "MenuStrip1"
        '
        'tsmiAddNew
        '
        Me.tsmiAddNew.Image = CType(resources.GetObject("tsmiAddNew.Image"), System.Drawing.Image)
        Me.tsmiAddNew.Name = "tsmiAddNew"
        Me.tsmiAddNew.Size = New System.Drawing.Size(151, 22)
        Me.tsmiAddNew.Text = "Add New Records"
        '
        'tsmiCopy
        '
        Me.tsmiCopy.Image = CType(resources.GetObject("tsmiCopy.Image"), System.Drawing.Image)
        Me.tsmiCopy.Name = "tsmiCopy"
        Me.tsmiCopy.Size = New System.Drawing.Size(139, 22)
        Me.tsmiCopy.Text = "Copy and Paste"
        '
        'tsmiCancel
        '
        Me.tsmiCancel.Image = CType(resources.GetObject("tsmiCancel.Image"), System.Drawing.Image)
        Me.tsmiCancel.Name = "tsmiCancel"
        Me.tsmiCancel.Size = New System.Drawing.Size(78, 22)
        Me.tsmiCancel.Text = "Cancel"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowAllLabel, Me.FilterStatusLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 766)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 13, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1343, 23)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ShowAllLabel
        '
        Me.ShowAllLabel.Name = "ShowAllLabel"
        Me.ShowAllLabel.Size = New System.Drawing.Size(0, 18)
        '
        'FilterStatusLabel
        '
        Me.FilterStatusLabel.Name = "FilterStatusLabel"
        Me.FilterStatusLabel.Size = New System.Drawing.Size(146, 18)
        Me.FilterStatusLabel.Text = "ToolStripStatusLabel1"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id_Header, Me.ID_Details, Me.tSchemeCode, Me.tSchemeName, Me.tOtionName, Me.TbRuleCodeDataGridViewTextBoxColumn, Me.tbSubRule, Me.TbRuleNameDataGridViewTextBoxColumn, Me.tbService, Me.TbProvPlanDataGridViewTextBoxColumn, Me.tbServiceName, Me.DActiveDateDataGridViewTextBoxColumn, Me.DInActiveDateDataGridViewTextBoxColumn, Me.TbSchemeBenDataGridViewTextBoxColumn, Me.TbClaimMaxDataGridViewTextBoxColumn, Me.TbItemMaxDataGridViewTextBoxColumn, Me.TbDepMaxDataGridViewTextBoxColumn, Me.TbLevyPercentageDataGridViewTextBoxColumn, Me.TbLevyAmtDataGridViewTextBoxColumn, Me.TbLevyMinDataGridViewTextBoxColumn, Me.TbLevyMaxDataGridViewTextBoxColumn, Me.TbDiscountDataGridViewTextBoxColumn, Me.TbMedDiscountDataGridViewTextBoxColumn, Me.TbFlagErrorDataGridViewTextBoxColumn, Me.TbErrNoDataGridViewTextBoxColumn, Me.TbFlagMotivationDataGridViewTextBoxColumn, Me.TbFlagProrataDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.rdBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 28)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(1319, 720)
        Me.DataGridView1.TabIndex = 3
        '
        'id_Header
        '
        Me.id_Header.DataPropertyName = "id"
        Me.id_Header.HeaderText = "id"
        Me.id_Header.Name = "id_Header"
        Me.id_Header.Visible = False
        '
        'ID_Details
        '
        Me.ID_Details.DataPropertyName = "ID_Details"
        Me.ID_Details.HeaderText = "ID_Details"
        Me.ID_Details.Name = "ID_Details"
        Me.ID_Details.Visible = False
        '
        'tSchemeCode
        '
        Me.tSchemeCode.DataPropertyName = "FK_SchemeId"
        Me.tSchemeCode.DataSource = Me.TblSchemeTableBindingSource
        Me.tSchemeCode.DisplayMember = "tPickList"
        Me.tSchemeCode.HeaderText = "Scheme No"
        Me.tSchemeCode.Name = "tSchemeCode"
        Me.tSchemeCode.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tSchemeCode.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.tSchemeCode.ValueMember = "id"
        Me.tSchemeCode.Width = 200
        '
        'TblSchemeTableBindingSource
        '
        Me.TblSchemeTableBindingSource.DataMember = "tblSchemeTable"
        Me.TblSchemeTableBindingSource.DataSource = Me.DsRules
        '
        'DsRules
        '
        Me.DsRules.DataSetName = "dsRules"
        Me.DsRules.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tSchemeName
        '
        Me.tSchemeName.DataPropertyName = "tSchemeName"
        Me.tSchemeName.HeaderText = "Scheme"
        Me.tSchemeName.Name = "tSchemeName"
        Me.tSchemeName.Visible = False
        '
        'tOtionName
        '
        Me.tOtionName.DataPropertyName = "tOtionName"
        Me.tOtionName.HeaderText = "Option"
        Me.tOtionName.Name = "tOtionName"
        Me.tOtionName.Visible = False
        '
        'TbRuleCodeDataGridViewTextBoxColumn
        '
        Me.TbRuleCodeDataGridViewTextBoxColumn.DataPropertyName = "tbRuleCode"
        Me.TbRuleCodeDataGridViewTextBoxColumn.HeaderText = "Rule Code"
        Me.TbRuleCodeDataGridViewTextBoxColumn.Name = "TbRuleCodeDataGridViewTextBoxColumn"
        '
        'tbSubRule
        '
        Me.tbSubRule.DataPropertyName = "tbSubRule"
        Me.tbSubRule.HeaderText = "Sub Rule No"
        Me.tbSubRule.Name = "tbSubRule"
        '
        'TbRuleNameDataGridViewTextBoxColumn
        '
        Me.TbRuleNameDataGridViewTextBoxColumn.DataPropertyName = "tbRuleName"
        Me.TbRuleNameDataGridViewTextBoxColumn.HeaderText = "Rule Name"
        Me.TbRuleNameDataGridViewTextBoxColumn.Name = "TbRuleNameDataGridViewTextBoxColumn"
        '
        'tbService
        '
        Me.tbService.DataPropertyName = "tbServiceNo"
        Me.tbService.HeaderText = "Service"
        Me.tbService.Name = "tbService"
        '
        'TbProvPlanDataGridViewTextBoxColumn
        '
        Me.TbProvPlanDataGridViewTextBoxColumn.DataPropertyName = "tbProvPlan"
        Me.TbProvPlanDataGridViewTextBoxColumn.HeaderText = "Prov Plan"
        Me.TbProvPlanDataGridViewTextBoxColumn.Name = "TbProvPlanDataGridViewTextBoxColumn"
        '
        'tbServiceName
        '
        Me.tbServiceName.DataPropertyName = "tbServiceName"
        Me.tbServiceName.HeaderText = "Service Name"
        Me.tbServiceName.Name = "tbServiceName"
        '
        'DActiveDateDataGridViewTextBoxColumn
        '
        Me.DActiveDateDataGridViewTextBoxColumn.DataPropertyName = "dActiveDate"
        Me.DActiveDateDataGridViewTextBoxColumn.HeaderText = "Active Date"
        Me.DActiveDateDataGridViewTextBoxColumn.Name = "DActiveDateDataGridViewTextBoxColumn"
        '
        'DInActiveDateDataGridViewTextBoxColumn
        '
        Me.DInActiveDateDataGridViewTextBoxColumn.DataPropertyName = "dInActiveDate"
        Me.DInActiveDateDataGridViewTextBoxColumn.HeaderText = "In Active Date"
        Me.DInActiveDateDataGridViewTextBoxColumn.Name = "DInActiveDateDataGridViewTextBoxColumn"
        '
        'TbSchemeBenDataGridViewTextBoxColumn
        '
        Me.TbSchemeBenDataGridViewTextBoxColumn.DataPropertyName = "tbSchemeBen"
        Me.TbSchemeBenDataGridViewTextBoxColumn.HeaderText = "Scheme Ben"
        Me.TbSchemeBenDataGridViewTextBoxColumn.Name = "TbSchemeBenDataGridViewTextBoxColumn"
        '
        'TbClaimMaxDataGridViewTextBoxColumn
        '
        Me.TbClaimMaxDataGridViewTextBoxColumn.DataPropertyName = "tbClaimMax"
        Me.TbClaimMaxDataGridViewTextBoxColumn.HeaderText = "ClaimMax"
        Me.TbClaimMaxDataGridViewTextBoxColumn.Name = "TbClaimMaxDataGridViewTextBoxColumn"
        '
        'TbItemMaxDataGridViewTextBoxColumn
        '
        Me.TbItemMaxDataGridViewTextBoxColumn.DataPropertyName = "tbItemMax"
        Me.TbItemMaxDataGridViewTextBoxColumn.HeaderText = "ItemMax"
        Me.TbItemMaxDataGridViewTextBoxColumn.Name = "TbItemMaxDataGridViewTextBoxColumn"
        '
        'TbDepMaxDataGridViewTextBoxColumn
        '
        Me.TbDepMaxDataGridViewTextBoxColumn.DataPropertyName = "tbDepMax"
        Me.TbDepMaxDataGridViewTextBoxColumn.HeaderText = "DepMax"
        Me.TbDepMaxDataGridViewTextBoxColumn.Name = "TbDepMaxDataGridViewTextBoxColumn"
        '
        'TbLevyPercentageDataGridViewTextBoxColumn
        '
        Me.TbLevyPercentageDataGridViewTextBoxColumn.DataPropertyName = "tbLevyPercentage"
        Me.TbLevyPercentageDataGridViewTextBoxColumn.HeaderText = "Levy"
        Me.TbLevyPercentageDataGridViewTextBoxColumn.Name = "TbLevyPercentageDataGridViewTextBoxColumn"
        '
        'TbLevyAmtDataGridViewTextBoxColumn
        '
        Me.TbLevyAmtDataGridViewTextBoxColumn.DataPropertyName = "tbLevyAmt"
        Me.TbLevyAmtDataGridViewTextBoxColumn.HeaderText = "Levy Amt"
        Me.TbLevyAmtDataGridViewTextBoxColumn.Name = "TbLevyAmtDataGridViewTextBoxColumn"
        '
        'TbLevyMinDataGridViewTextBoxColumn
        '
        Me.TbLevyMinDataGridViewTextBoxColumn.DataPropertyName = "tbLevyMin"
        Me.TbLevyMinDataGridViewTextBoxColumn.HeaderText = "Levy Min"
        Me.TbLevyMinDataGridViewTextBoxColumn.Name = "TbLevyMinDataGridViewTextBoxColumn"
        '
        'TbLevyMaxDataGridViewTextBoxColumn
        '
        Me.TbLevyMaxDataGridViewTextBoxColumn.DataPropertyName = "tbLevyMax"
        Me.TbLevyMaxDataGridViewTextBoxColumn.HeaderText = "Levy Max"
        Me.TbLevyMaxDataGridViewTextBoxColumn.Name = "TbLevyMaxDataGridViewTextBoxColumn"
        '
        'TbDiscountDataGridViewTextBoxColumn
        '
        Me.TbDiscountDataGridViewTextBoxColumn.DataPropertyName = "tbDiscount"
        Me.TbDiscountDataGridViewTextBoxColumn.HeaderText = "Discount"
        Me.TbDiscountDataGridViewTextBoxColumn.Name = "TbDiscountDataGridViewTextBoxColumn"
        '
        'TbMedDiscountDataGridViewTextBoxColumn
        '
        Me.TbMedDiscountDataGridViewTextBoxColumn.DataPropertyName = "tbMedDiscount"
        Me.TbMedDiscountDataGridViewTextBoxColumn.HeaderText = "Med Discount"
        Me.TbMedDiscountDataGridViewTextBoxColumn.Name = "TbMedDiscountDataGridViewTextBoxColumn"
        '
        'TbFlagErrorDataGridViewTextBoxColumn
        '
        Me.TbFlagErrorDataGridViewTextBoxColumn.DataPropertyName = "tbFlagError"
        Me.TbFlagErrorDataGridViewTextBoxColumn.HeaderText = "Flag Error"
        Me.TbFlagErrorDataGridViewTextBoxColumn.Name = "TbFlagErrorDataGridViewTextBoxColumn"
        '
        'TbErrNoDataGridViewTextBoxColumn
        '
        Me.TbErrNoDataGridViewTextBoxColumn.DataPropertyName = "tbErrNo"
        Me.TbErrNoDataGridViewTextBoxColumn.HeaderText = "ErrNo"
        Me.TbErrNoDataGridViewTextBoxColumn.Name = "TbErrNoDataGridViewTextBoxColumn"
        '
        'TbFlagMotivationDataGridViewTextBoxColumn
        '
        Me.TbFlagMotivationDataGridViewTextBoxColumn.DataPropertyName = "tbFlagMotivation"
        Me.TbFlagMotivationDataGridViewTextBoxColumn.HeaderText = "FlagMotivation"
        Me.TbFlagMotivationDataGridViewTextBoxColumn.Name = "TbFlagMotivationDataGridViewTextBoxColumn"
        '
        'TbFlagProrataDataGridViewTextBoxColumn
        '
        Me.TbFlagProrataDataGridViewTextBoxColumn.DataPropertyName = "tbFlagProrata"
        Me.TbFlagProrataDataGridViewTextBoxColumn.HeaderText = "FlagProrata"
        Me.TbFlagProrataDataGridViewTextBoxColumn.Name = "TbFlagProrataDataGridViewTextBoxColumn"
        '
        'rdBindingSource
        '
        Me.rdBindingSource.DataMember = "lstRuleDetails"
        Me.rdBindingSource.DataSource = Me.DsRules
        '
        'cm_AddRule
        '
        Me.cm_AddRule.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmiCopy, Me.cmiPaste, Me.cmiDelete, Me.cmiCancel})
        Me.cm_AddRule.Name = "cm_AddTariff"
        Me.cm_AddRule.Size = New System.Drawing.Size(123, 92)
        '
        'cmiCopy
        '
        Me.cmiCopy.Image = CType(resources.GetObject("cmiCopy.Image"), System.Drawing.Image)
        Me.cmiCopy.Name = "cmiCopy"
        Me.cmiCopy.Size = New System.Drawing.Size(122, 22)
        Me.cmiCopy.Text = "Copy"
        '
        'cmiPaste
        '
        Me.cmiPaste.Image = CType(resources.GetObject("cmiPaste.Image"), System.Drawing.Image)
        Me.cmiPaste.Name = "cmiPaste"
        Me.cmiPaste.Size = New System.Drawing.Size(122, 22)
        Me.cmiPaste.Text = "Paste"
        '
        'cmiDelete
        '
        Me.cmiDelete.Image = CType(resources.GetObject("cmiDelete.Image"), System.Drawing.Image)
        Me.cmiDelete.Name = "cmiDelete"
        Me.cmiDelete.Size = New System.Drawing.Size(122, 22)
        Me.cmiDelete.Text = "Delete "
        '
        'cmiCancel
        '
        Me.cmiCancel.Image = CType(resources.GetObject("cmiCancel.Image"), System.Drawing.Image)
        Me.cmiCancel.Name = "cmiCancel"
        Me.cmiCancel.Size = New System.Drawing.Size(122, 22)
        Me.cmiCancel.Text = "Cancel"
        '
        'LstRuleViewBindingSource
        '
        Me.LstRuleViewBindingSource.DataMember = "lstRuleView"
        Me.LstRuleViewBindingSource.DataSource = Me.DsRules
        '
        'TblRuleDetailTableAdapter1
        '
        Me.TblRuleDetailTableAdapter1.ClearBeforeFill = True
        '
        'TblRuleHeaderTableAdapter1
        '
        Me.TblRuleHeaderTableAdapter1.ClearBeforeFill = True
        '
        'LstRuleDetailsTableAdapter1
        '
        Me.LstRuleDetailsTableAdapter1.ClearBeforeFill = True
        '
        'LstRuleViewTableAdapter1
        '
        Me.LstRuleViewTableAdapter1.ClearBeforeFill = True
        '
        'TblSchemeTableTableAdapter
        '
        Me.TblSchemeTableTableAdapter.ClearBeforeFill = True
        '
        'frmAddRule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1343, 789)
        Me.ContextMenuStrip = Me.cm_AddRule
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip3)
        Me.Controls.Add(Me.DataGridView1)
        Me.MainMenuStrip = Me.MenuStrip3
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frmAddRule"
        Me.Text = "Add Rules Form"
        Me.MenuStrip3.ResumeLayout(False)
        Me.MenuStrip3.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSchemeTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRules, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm_AddRule.ResumeLayout(False)
        CType(Me.LstRuleViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip3 As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmiAddNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiCancel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ShowAllLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FilterStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents DataGridView1 As RenvaTro.RowValidatingDataGridView
    Friend WithEvents LstRuleViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsRules As RenvaTro.dsRules
    Friend WithEvents cm_AddRule As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmiCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmiPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmiDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmiCancel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TblRuleDetailTableAdapter1 As RenvaTro.dsRulesTableAdapters.tblRuleDetailTableAdapter
    Friend WithEvents TblRuleHeaderTableAdapter1 As RenvaTro.dsRulesTableAdapters.tblRuleHeaderTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LstRuleDetailsTableAdapter1 As RenvaTro.dsRulesTableAdapters.lstRuleDetailsTableAdapter
    Friend WithEvents LstRuleViewTableAdapter1 As RenvaTro.dsRulesTableAdapters.lstRuleViewTableAdapter
    Friend WithEvents TblSchemeTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSchemeTableTableAdapter As RenvaTro.dsRulesTableAdapters.tblSchemeTableTableAdapter
    Friend WithEvents id_Header As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID_Details As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tSchemeCode As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents tSchemeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tOtionName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbRuleCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tbSubRule As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbRuleNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tbService As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbProvPlanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tbServiceName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DActiveDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DInActiveDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbSchemeBenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbClaimMaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbItemMaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbDepMaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbLevyPercentageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbLevyAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbLevyMinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbLevyMaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbDiscountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbMedDiscountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbFlagErrorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbErrNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbFlagMotivationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbFlagProrataDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
