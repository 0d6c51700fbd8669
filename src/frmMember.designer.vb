Partial Class frmMember
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMember))
        Dim TMemNumberLabel As System.Windows.Forms.Label
        Dim TDes1Label As System.Windows.Forms.Label
        Dim tSurnameLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label7 = New System.Windows.Forms.Label
        Me.TblMemSchemeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.TblMemSchemeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMember = New RenvaTro.dsMember
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.TblMemSchemeBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNaviatorEditItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.TMemNumberTextBox = New System.Windows.Forms.TextBox
        Me.TDes1ComboBox = New System.Windows.Forms.ComboBox
        Me.TblMemSchemetblValueListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.dgv1 = New RenvaTro.RowValidatingDataGridView
        Me.IdDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FK_MemberID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NDepIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tMemType = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tInitials = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tIDNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dDOB = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dSchemeJoin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dSchemeBen = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dSchemeExit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tSchemeStatus = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TMarStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.bsDGV1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbDisplayScheme = New System.Windows.Forms.TextBox
        Me.Id_MainMember = New System.Windows.Forms.TextBox
        Me.IdTextBox = New System.Windows.Forms.TextBox
        Me.TMM_NameTextBox = New System.Windows.Forms.TextBox
        Me.TMM_InitialsTextBox = New System.Windows.Forms.TextBox
        Me.TMM_TitleTextBox = New System.Windows.Forms.TextBox
        Me.TMM_SurnameTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tStatus = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FKMemberIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FKDependantIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FKMHCPIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TAuthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DDateFromDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DDateToDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDepositDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MInstalmentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NNoOfInstalementsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MQuoteAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MQuoteDepDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Dependant = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblMemOrthodonticsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.PA_Number = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nDepId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tSurname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tNames = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tTitle = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Expr1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Expr2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FKMemberIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClaimedAmt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BenefitAmt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblAuthorityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.IdDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TBatchNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tClaimNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TMemberNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tDepNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tDepName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DServInDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tTariffCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nUnits = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tModifier = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tLineAmt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nLineAmt_Member = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nDepAge = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FK_HeaderID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bErr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tToothNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.blnReverseRequestCol = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.MyClaimHeaderDtlsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClaims = New RenvaTro.dsClaims
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.DataGridView4 = New System.Windows.Forms.DataGridView
        Me.TBatchNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TClaimNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TMemberNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TPracticeNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NUnitsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NTotAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NLineAmtTotDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TInBalanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TLastUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NLineNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TDepNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TDepNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DServInDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TTariffCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TLineAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NLineAmtMemberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NLineAmtBenefitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DUpdateDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DLastUpdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HeaderIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DetailsIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TToothNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FKSchemeIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TSchemeNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeProcedureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LstClaimPatientHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TeethDiagram2 = New ToothCharter.TeethDiagram
        Me.TblMemDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.TblMemDetailstblMemSchemeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsValueLists = New RenvaTro.dsValueLists
        Me.DsValueListsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblClaimHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblClaimHeaderTableAdapter = New RenvaTro.dsClaimsTableAdapters.tblClaimHeaderTableAdapter
        Me.My_ClaimHeaderDtlsTableAdapter1 = New RenvaTro.dsClaimsTableAdapters.My_ClaimHeaderDtlsTableAdapter
        Me.Warehouse_MemberDetailsTableAdapter1 = New RenvaTro.dsClaimsTableAdapters.Warehouse_MemberDetailsTableAdapter
        Me.TblMemSchemeTableAdapter1 = New RenvaTro.dsMemberTableAdapters.tblMemSchemeTableAdapter
        Me.TblMemDetailsTableAdapter1 = New RenvaTro.dsMemberTableAdapters.tblMemDetailsTableAdapter
        Me.TblValueListTableAdapter = New RenvaTro.dsMemberTableAdapters.tblValueListTableAdapter
        Me.TblMemOrthodonticsTableAdapter1 = New RenvaTro.dsMemberTableAdapters.tblMemOrthodonticsTableAdapter
        Me.TblAuthorityTableAdapter1 = New RenvaTro.dsMemberTableAdapters.tblAuthorityTableAdapter
        Me.LstAuthorityDetailsTableAdapter = New RenvaTro.dsMemberTableAdapters.lstAuthorityDetailsTableAdapter
        Me.TblSchemeTableTableAdapter1 = New RenvaTro.dsMemberTableAdapters.tblSchemeTableTableAdapter
        Me.LstClaimPatientHistoryTableAdapter = New RenvaTro.dsMemberTableAdapters.lstClaimPatientHistoryTableAdapter
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        TMemNumberLabel = New System.Windows.Forms.Label
        TDes1Label = New System.Windows.Forms.Label
        tSurnameLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        CType(Me.TblMemSchemeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblMemSchemeBindingNavigator.SuspendLayout()
        CType(Me.TblMemSchemeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMemSchemetblValueListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dgv1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsDGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMemOrthodonticsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblAuthorityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyClaimHeaderDtlsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstClaimPatientHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMemDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMemDetailstblMemSchemeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsValueLists, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsValueListsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblClaimHeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TMemNumberLabel
        '
        TMemNumberLabel.AutoSize = True
        TMemNumberLabel.Location = New System.Drawing.Point(148, 39)
        TMemNumberLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TMemNumberLabel.Name = "TMemNumberLabel"
        TMemNumberLabel.Size = New System.Drawing.Size(85, 13)
        TMemNumberLabel.TabIndex = 1
        TMemNumberLabel.Text = "Member Number"
        '
        'TDes1Label
        '
        TDes1Label.AutoSize = True
        TDes1Label.Location = New System.Drawing.Point(96, 65)
        TDes1Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TDes1Label.Name = "TDes1Label"
        TDes1Label.Size = New System.Drawing.Size(127, 13)
        TDes1Label.TabIndex = 3
        TDes1Label.Text = "Scheme and Plan/Option"
        '
        'tSurnameLabel
        '
        tSurnameLabel.AutoSize = True
        tSurnameLabel.Location = New System.Drawing.Point(107, 15)
        tSurnameLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        tSurnameLabel.Name = "tSurnameLabel"
        tSurnameLabel.Size = New System.Drawing.Size(116, 13)
        tSurnameLabel.TabIndex = 8
        tSurnameLabel.Text = "Main Member Surname"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(557, 14)
        Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(27, 13)
        Label1.TabIndex = 21
        Label1.Text = "Title"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(537, 39)
        Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(42, 13)
        Label3.TabIndex = 22
        Label3.Text = "Innitials"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(517, 63)
        Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label4.Name = "Label4"
        Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Label4.Size = New System.Drawing.Size(59, 13)
        Label4.TabIndex = 23
        Label4.Text = "Full Names"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(31, 84)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(147, 31)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "Active / Incative"
        '
        'TblMemSchemeBindingNavigator
        '
        Me.TblMemSchemeBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblMemSchemeBindingNavigator.BindingSource = Me.TblMemSchemeBindingSource
        Me.TblMemSchemeBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblMemSchemeBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblMemSchemeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TblMemSchemeBindingNavigatorSaveItem, Me.BindingNavigatorAddNewItem, Me.BindingNaviatorEditItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButton1})
        Me.TblMemSchemeBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblMemSchemeBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblMemSchemeBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblMemSchemeBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblMemSchemeBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblMemSchemeBindingNavigator.Name = "TblMemSchemeBindingNavigator"
        Me.TblMemSchemeBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblMemSchemeBindingNavigator.Size = New System.Drawing.Size(1007, 25)
        Me.TblMemSchemeBindingNavigator.TabIndex = 0
        Me.TblMemSchemeBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(74, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'TblMemSchemeBindingSource
        '
        Me.TblMemSchemeBindingSource.DataMember = "tblMemScheme"
        Me.TblMemSchemeBindingSource.DataSource = Me.DsMember
        '
        'DsMember
        '
        Me.DsMember.DataSetName = "dsMember"
        Me.DsMember.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(60, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'TblMemSchemeBindingNavigatorSaveItem
        '
        Me.TblMemSchemeBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblMemSchemeBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblMemSchemeBindingNavigatorSaveItem.Name = "TblMemSchemeBindingNavigatorSaveItem"
        Me.TblMemSchemeBindingNavigatorSaveItem.Size = New System.Drawing.Size(78, 22)
        Me.TblMemSchemeBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BindingNaviatorEditItem
        '
        Me.BindingNaviatorEditItem.Image = CType(resources.GetObject("BindingNaviatorEditItem.Image"), System.Drawing.Image)
        Me.BindingNaviatorEditItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNaviatorEditItem.Name = "BindingNaviatorEditItem"
        Me.BindingNaviatorEditItem.Size = New System.Drawing.Size(47, 22)
        Me.BindingNaviatorEditItem.Text = "Edit"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(38, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(58, 22)
        Me.ToolStripButton1.Text = "Notes"
        '
        'TMemNumberTextBox
        '
        Me.TMemNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMemSchemeBindingSource, "tMemNumber", True))
        Me.TMemNumberTextBox.Location = New System.Drawing.Point(297, 36)
        Me.TMemNumberTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TMemNumberTextBox.Name = "TMemNumberTextBox"
        Me.TMemNumberTextBox.Size = New System.Drawing.Size(146, 20)
        Me.TMemNumberTextBox.TabIndex = 10
        '
        'TDes1ComboBox
        '
        Me.TDes1ComboBox.FormattingEnabled = True
        Me.TDes1ComboBox.Location = New System.Drawing.Point(297, 60)
        Me.TDes1ComboBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TDes1ComboBox.Name = "TDes1ComboBox"
        Me.TDes1ComboBox.Size = New System.Drawing.Size(214, 21)
        Me.TDes1ComboBox.TabIndex = 11
        '
        'TblMemSchemetblValueListBindingSource
        '
        Me.TblMemSchemetblValueListBindingSource.DataSource = Me.TblMemSchemeBindingSource
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1007, 612)
        Me.TabControl1.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Azure
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.dgv1)
        Me.TabPage1.Controls.Add(Me.tbDisplayScheme)
        Me.TabPage1.Controls.Add(Label4)
        Me.TabPage1.Controls.Add(Label3)
        Me.TabPage1.Controls.Add(Label1)
        Me.TabPage1.Controls.Add(Me.Id_MainMember)
        Me.TabPage1.Controls.Add(Me.IdTextBox)
        Me.TabPage1.Controls.Add(Me.TMM_NameTextBox)
        Me.TabPage1.Controls.Add(Me.TMM_InitialsTextBox)
        Me.TabPage1.Controls.Add(Me.TMM_TitleTextBox)
        Me.TabPage1.Controls.Add(Me.TMM_SurnameTextBox)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(tSurnameLabel)
        Me.TabPage1.Controls.Add(Me.TMemNumberTextBox)
        Me.TabPage1.Controls.Add(TMemNumberLabel)
        Me.TabPage1.Controls.Add(Me.TDes1ComboBox)
        Me.TabPage1.Controls.Add(TDes1Label)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(999, 586)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Details"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMemSchemeBindingSource, "tStatus", True))
        Me.TextBox4.Location = New System.Drawing.Point(613, 84)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(92, 20)
        Me.TextBox4.TabIndex = 31
        '
        'TextBox1
        '
        Me.TextBox1.AutoCompleteCustomSource.AddRange(New String() {"Mr.", "Mrs.", "Miss.", "Dr.", "Prof.", "Gen.", "Col.", "Ds.", "Pas."})
        Me.TextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TextBox1.Location = New System.Drawing.Point(954, 65)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(38, 20)
        Me.TextBox1.TabIndex = 30
        '
        'dgv1
        '
        Me.dgv1.AllowUserToAddRows = False
        Me.dgv1.AllowUserToDeleteRows = False
        Me.dgv1.AllowUserToOrderColumns = True
        Me.dgv1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv1.AutoGenerateColumns = False
        Me.dgv1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgv1.BackgroundColor = System.Drawing.Color.LightBlue
        Me.dgv1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn3, Me.FK_MemberID, Me.NDepIdDataGridViewTextBoxColumn, Me.tMemType, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.tInitials, Me.tIDNo, Me.dDOB, Me.dSchemeJoin, Me.dSchemeBen, Me.dSchemeExit, Me.tSchemeStatus, Me.TMarStatusDataGridViewTextBoxColumn})
        Me.dgv1.DataSource = Me.bsDGV1
        Me.dgv1.Location = New System.Drawing.Point(5, 128)
        Me.dgv1.Name = "dgv1"
        Me.dgv1.RowTemplate.Height = 24
        Me.dgv1.Size = New System.Drawing.Size(984, 451)
        Me.dgv1.TabIndex = 29
        '
        'IdDataGridViewTextBoxColumn3
        '
        Me.IdDataGridViewTextBoxColumn3.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn3.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn3.Name = "IdDataGridViewTextBoxColumn3"
        Me.IdDataGridViewTextBoxColumn3.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn3.Visible = False
        Me.IdDataGridViewTextBoxColumn3.Width = 40
        '
        'FK_MemberID
        '
        Me.FK_MemberID.DataPropertyName = "FK_MemberID"
        Me.FK_MemberID.HeaderText = "FK_MemberID"
        Me.FK_MemberID.Name = "FK_MemberID"
        Me.FK_MemberID.Visible = False
        '
        'NDepIdDataGridViewTextBoxColumn
        '
        Me.NDepIdDataGridViewTextBoxColumn.DataPropertyName = "nDepId"
        Me.NDepIdDataGridViewTextBoxColumn.HeaderText = "Dep Number"
        Me.NDepIdDataGridViewTextBoxColumn.Name = "NDepIdDataGridViewTextBoxColumn"
        Me.NDepIdDataGridViewTextBoxColumn.Width = 92
        '
        'tMemType
        '
        Me.tMemType.DataPropertyName = "tMemType"
        Me.tMemType.HeaderText = "Type"
        Me.tMemType.Name = "tMemType"
        Me.tMemType.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tMemType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.tMemType.Width = 56
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "tSurname"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Surname"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 74
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "tNames"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Names"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 65
        '
        'tInitials
        '
        Me.tInitials.DataPropertyName = "tInitials"
        Me.tInitials.HeaderText = "Initials"
        Me.tInitials.Name = "tInitials"
        Me.tInitials.Width = 61
        '
        'tIDNo
        '
        Me.tIDNo.DataPropertyName = "tIDNo"
        Me.tIDNo.HeaderText = "ID No"
        Me.tIDNo.Name = "tIDNo"
        Me.tIDNo.Width = 60
        '
        'dDOB
        '
        Me.dDOB.DataPropertyName = "dDOB"
        Me.dDOB.HeaderText = "Birth date"
        Me.dDOB.Name = "dDOB"
        Me.dDOB.Width = 77
        '
        'dSchemeJoin
        '
        Me.dSchemeJoin.DataPropertyName = "dSchemeJoin"
        Me.dSchemeJoin.HeaderText = "Join date"
        Me.dSchemeJoin.Name = "dSchemeJoin"
        Me.dSchemeJoin.Width = 75
        '
        'dSchemeBen
        '
        Me.dSchemeBen.DataPropertyName = "dSchemeBen"
        Me.dSchemeBen.HeaderText = "Benefit date"
        Me.dSchemeBen.Name = "dSchemeBen"
        Me.dSchemeBen.Width = 89
        '
        'dSchemeExit
        '
        Me.dSchemeExit.DataPropertyName = "dSchemeExit"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = "06/06/2079"
        Me.dSchemeExit.DefaultCellStyle = DataGridViewCellStyle1
        Me.dSchemeExit.HeaderText = "Exit date"
        Me.dSchemeExit.Name = "dSchemeExit"
        Me.dSchemeExit.Width = 73
        '
        'tSchemeStatus
        '
        Me.tSchemeStatus.DataPropertyName = "tSchemeStatus"
        Me.tSchemeStatus.HeaderText = "Status"
        Me.tSchemeStatus.Name = "tSchemeStatus"
        Me.tSchemeStatus.Width = 62
        '
        'TMarStatusDataGridViewTextBoxColumn
        '
        Me.TMarStatusDataGridViewTextBoxColumn.DataPropertyName = "tMarStatus"
        Me.TMarStatusDataGridViewTextBoxColumn.HeaderText = "Marital status"
        Me.TMarStatusDataGridViewTextBoxColumn.Name = "TMarStatusDataGridViewTextBoxColumn"
        Me.TMarStatusDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TMarStatusDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.TMarStatusDataGridViewTextBoxColumn.Width = 94
        '
        'bsDGV1
        '
        Me.bsDGV1.DataMember = "tblMemDetails_tblMemScheme"
        Me.bsDGV1.DataSource = Me.TblMemSchemeBindingSource
        '
        'tbDisplayScheme
        '
        Me.tbDisplayScheme.Location = New System.Drawing.Point(297, 88)
        Me.tbDisplayScheme.Margin = New System.Windows.Forms.Padding(2)
        Me.tbDisplayScheme.Name = "tbDisplayScheme"
        Me.tbDisplayScheme.Size = New System.Drawing.Size(214, 20)
        Me.tbDisplayScheme.TabIndex = 24
        Me.tbDisplayScheme.Visible = False
        '
        'Id_MainMember
        '
        Me.Id_MainMember.BackColor = System.Drawing.Color.Azure
        Me.Id_MainMember.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMemSchemeBindingSource, "id", True))
        Me.Id_MainMember.Location = New System.Drawing.Point(951, 9)
        Me.Id_MainMember.Margin = New System.Windows.Forms.Padding(2)
        Me.Id_MainMember.Name = "Id_MainMember"
        Me.Id_MainMember.Size = New System.Drawing.Size(41, 20)
        Me.Id_MainMember.TabIndex = 15
        Me.Id_MainMember.TabStop = False
        '
        'IdTextBox
        '
        Me.IdTextBox.BackColor = System.Drawing.Color.Azure
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMemSchemeBindingSource, "FK_SchemeID", True))
        Me.IdTextBox.Location = New System.Drawing.Point(951, 36)
        Me.IdTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.ReadOnly = True
        Me.IdTextBox.Size = New System.Drawing.Size(41, 20)
        Me.IdTextBox.TabIndex = 14
        Me.IdTextBox.TabStop = False
        '
        'TMM_NameTextBox
        '
        Me.TMM_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMemSchemeBindingSource, "tMM_Name", True))
        Me.TMM_NameTextBox.Location = New System.Drawing.Point(613, 60)
        Me.TMM_NameTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TMM_NameTextBox.Name = "TMM_NameTextBox"
        Me.TMM_NameTextBox.Size = New System.Drawing.Size(219, 20)
        Me.TMM_NameTextBox.TabIndex = 4
        '
        'TMM_InitialsTextBox
        '
        Me.TMM_InitialsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMemSchemeBindingSource, "tMM_Initials", True))
        Me.TMM_InitialsTextBox.Location = New System.Drawing.Point(613, 36)
        Me.TMM_InitialsTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TMM_InitialsTextBox.Name = "TMM_InitialsTextBox"
        Me.TMM_InitialsTextBox.Size = New System.Drawing.Size(47, 20)
        Me.TMM_InitialsTextBox.TabIndex = 3
        '
        'TMM_TitleTextBox
        '
        Me.TMM_TitleTextBox.AutoCompleteCustomSource.AddRange(New String() {"Mr.", "Mrs.", "Miss.", "Dr.", "Prof.", "Gen.", "Col.", "Ds.", "Pas."})
        Me.TMM_TitleTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TMM_TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMemSchemeBindingSource, "tMM_Title", True))
        Me.TMM_TitleTextBox.Location = New System.Drawing.Point(613, 12)
        Me.TMM_TitleTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TMM_TitleTextBox.Name = "TMM_TitleTextBox"
        Me.TMM_TitleTextBox.Size = New System.Drawing.Size(38, 20)
        Me.TMM_TitleTextBox.TabIndex = 2
        '
        'TMM_SurnameTextBox
        '
        Me.TMM_SurnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMemSchemeBindingSource, "tMM_Surname", True))
        Me.TMM_SurnameTextBox.Location = New System.Drawing.Point(297, 12)
        Me.TMM_SurnameTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TMM_SurnameTextBox.Name = "TMM_SurnameTextBox"
        Me.TMM_SurnameTextBox.Size = New System.Drawing.Size(146, 20)
        Me.TMM_SurnameTextBox.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(447, 10)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "   "
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Azure
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Size = New System.Drawing.Size(192, 74)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Contact details"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Azure
        Me.TabPage3.Controls.Add(Me.RichTextBox1)
        Me.TabPage3.Controls.Add(Me.DataGridView1)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(999, 586)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Orthodontics"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.LightSkyBlue
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.tStatus, Me.FKMemberIDDataGridViewTextBoxColumn, Me.FKDependantIDDataGridViewTextBoxColumn, Me.FKMHCPIDDataGridViewTextBoxColumn, Me.TAuthDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.DDateFromDataGridViewTextBoxColumn, Me.DDateToDataGridViewTextBoxColumn, Me.MAmountDataGridViewTextBoxColumn, Me.MDepositDataGridViewTextBoxColumn, Me.MInstalmentDataGridViewTextBoxColumn, Me.NNoOfInstalementsDataGridViewTextBoxColumn, Me.MQuoteAmtDataGridViewTextBoxColumn, Me.MQuoteDepDataGridViewTextBoxColumn, Me.Dependant})
        Me.DataGridView1.DataSource = Me.TblMemOrthodonticsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(11, 78)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(980, 481)
        Me.DataGridView1.TabIndex = 2
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        Me.IdDataGridViewTextBoxColumn.Width = 40
        '
        'tStatus
        '
        Me.tStatus.DataPropertyName = "tStatus"
        Me.tStatus.HeaderText = "Status"
        Me.tStatus.Name = "tStatus"
        Me.tStatus.ReadOnly = True
        Me.tStatus.Width = 62
        '
        'FKMemberIDDataGridViewTextBoxColumn
        '
        Me.FKMemberIDDataGridViewTextBoxColumn.DataPropertyName = "FK_MemberID"
        Me.FKMemberIDDataGridViewTextBoxColumn.HeaderText = "FK_MemberID"
        Me.FKMemberIDDataGridViewTextBoxColumn.Name = "FKMemberIDDataGridViewTextBoxColumn"
        Me.FKMemberIDDataGridViewTextBoxColumn.Visible = False
        '
        'FKDependantIDDataGridViewTextBoxColumn
        '
        Me.FKDependantIDDataGridViewTextBoxColumn.DataPropertyName = "FK_DependantID"
        Me.FKDependantIDDataGridViewTextBoxColumn.HeaderText = "FK_DependantID"
        Me.FKDependantIDDataGridViewTextBoxColumn.Name = "FKDependantIDDataGridViewTextBoxColumn"
        Me.FKDependantIDDataGridViewTextBoxColumn.Visible = False
        Me.FKDependantIDDataGridViewTextBoxColumn.Width = 115
        '
        'FKMHCPIDDataGridViewTextBoxColumn
        '
        Me.FKMHCPIDDataGridViewTextBoxColumn.DataPropertyName = "FK_MHCPID"
        Me.FKMHCPIDDataGridViewTextBoxColumn.HeaderText = "FK_MHCPID"
        Me.FKMHCPIDDataGridViewTextBoxColumn.Name = "FKMHCPIDDataGridViewTextBoxColumn"
        Me.FKMHCPIDDataGridViewTextBoxColumn.Visible = False
        Me.FKMHCPIDDataGridViewTextBoxColumn.Width = 93
        '
        'TAuthDataGridViewTextBoxColumn
        '
        Me.TAuthDataGridViewTextBoxColumn.DataPropertyName = "tAuth"
        Me.TAuthDataGridViewTextBoxColumn.HeaderText = "Authority"
        Me.TAuthDataGridViewTextBoxColumn.Name = "TAuthDataGridViewTextBoxColumn"
        Me.TAuthDataGridViewTextBoxColumn.Width = 73
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "tTariffCode"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Tariff"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 56
        '
        'DDateFromDataGridViewTextBoxColumn
        '
        Me.DDateFromDataGridViewTextBoxColumn.DataPropertyName = "dDateFrom"
        Me.DDateFromDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DDateFromDataGridViewTextBoxColumn.Name = "DDateFromDataGridViewTextBoxColumn"
        Me.DDateFromDataGridViewTextBoxColumn.Width = 55
        '
        'DDateToDataGridViewTextBoxColumn
        '
        Me.DDateToDataGridViewTextBoxColumn.DataPropertyName = "dDateTo"
        Me.DDateToDataGridViewTextBoxColumn.HeaderText = "Last Date"
        Me.DDateToDataGridViewTextBoxColumn.Name = "DDateToDataGridViewTextBoxColumn"
        Me.DDateToDataGridViewTextBoxColumn.Width = 78
        '
        'MAmountDataGridViewTextBoxColumn
        '
        Me.MAmountDataGridViewTextBoxColumn.DataPropertyName = "mAmount"
        Me.MAmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.MAmountDataGridViewTextBoxColumn.Name = "MAmountDataGridViewTextBoxColumn"
        Me.MAmountDataGridViewTextBoxColumn.Width = 68
        '
        'MDepositDataGridViewTextBoxColumn
        '
        Me.MDepositDataGridViewTextBoxColumn.DataPropertyName = "mDeposit"
        Me.MDepositDataGridViewTextBoxColumn.HeaderText = "Deposit"
        Me.MDepositDataGridViewTextBoxColumn.Name = "MDepositDataGridViewTextBoxColumn"
        Me.MDepositDataGridViewTextBoxColumn.Width = 68
        '
        'MInstalmentDataGridViewTextBoxColumn
        '
        Me.MInstalmentDataGridViewTextBoxColumn.DataPropertyName = "mInstalment"
        Me.MInstalmentDataGridViewTextBoxColumn.HeaderText = "Installment"
        Me.MInstalmentDataGridViewTextBoxColumn.Name = "MInstalmentDataGridViewTextBoxColumn"
        Me.MInstalmentDataGridViewTextBoxColumn.Width = 82
        '
        'NNoOfInstalementsDataGridViewTextBoxColumn
        '
        Me.NNoOfInstalementsDataGridViewTextBoxColumn.DataPropertyName = "nNoOfInstalements"
        Me.NNoOfInstalementsDataGridViewTextBoxColumn.HeaderText = "Installments"
        Me.NNoOfInstalementsDataGridViewTextBoxColumn.Name = "NNoOfInstalementsDataGridViewTextBoxColumn"
        Me.NNoOfInstalementsDataGridViewTextBoxColumn.Width = 87
        '
        'MQuoteAmtDataGridViewTextBoxColumn
        '
        Me.MQuoteAmtDataGridViewTextBoxColumn.DataPropertyName = "mQuoteAmt"
        Me.MQuoteAmtDataGridViewTextBoxColumn.HeaderText = "Quote"
        Me.MQuoteAmtDataGridViewTextBoxColumn.Name = "MQuoteAmtDataGridViewTextBoxColumn"
        Me.MQuoteAmtDataGridViewTextBoxColumn.Width = 61
        '
        'MQuoteDepDataGridViewTextBoxColumn
        '
        Me.MQuoteDepDataGridViewTextBoxColumn.DataPropertyName = "mQuoteDep"
        Me.MQuoteDepDataGridViewTextBoxColumn.HeaderText = "mQuoteDep"
        Me.MQuoteDepDataGridViewTextBoxColumn.Name = "MQuoteDepDataGridViewTextBoxColumn"
        Me.MQuoteDepDataGridViewTextBoxColumn.Visible = False
        Me.MQuoteDepDataGridViewTextBoxColumn.Width = 89
        '
        'Dependant
        '
        Me.Dependant.DataPropertyName = "dependant"
        Me.Dependant.HeaderText = "Dependant"
        Me.Dependant.Name = "Dependant"
        Me.Dependant.ReadOnly = True
        Me.Dependant.Width = 85
        '
        'TblMemOrthodonticsBindingSource
        '
        Me.TblMemOrthodonticsBindingSource.AllowNew = False
        Me.TblMemOrthodonticsBindingSource.DataMember = "tblMemOrthodontics"
        Me.TblMemOrthodonticsBindingSource.DataSource = Me.DsMember
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Aqua
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ErrorProvider1.SetIconAlignment(Me.Button1, System.Windows.Forms.ErrorIconAlignment.TopLeft)
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(840, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 66)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Add New "
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(215, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "No Ortodontic records found for this member"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Azure
        Me.TabPage4.Controls.Add(Me.RichTextBox2)
        Me.TabPage4.Controls.Add(Me.Button2)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.DataGridView2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(999, 586)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Authorisations"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button2.Location = New System.Drawing.Point(738, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(125, 62)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Capture New Authorisation"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(25, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(209, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "No Authorisations for this member captured"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        Me.DataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.LightSkyBlue
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PA_Number, Me.nDepId, Me.tSurname, Me.tNames, Me.tTitle, Me.Expr1, Me.Expr2, Me.FKMemberIDDataGridViewTextBoxColumn1, Me.TStatusDataGridViewTextBoxColumn, Me.ClaimedAmt, Me.BenefitAmt})
        Me.DataGridView2.DataSource = Me.TblAuthorityBindingSource
        Me.DataGridView2.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView2.Location = New System.Drawing.Point(0, 82)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowTemplate.Height = 24
        Me.DataGridView2.Size = New System.Drawing.Size(807, 512)
        Me.DataGridView2.TabIndex = 0
        '
        'PA_Number
        '
        Me.PA_Number.DataPropertyName = "PA_Number"
        Me.PA_Number.HeaderText = "Pre Auth No"
        Me.PA_Number.Name = "PA_Number"
        Me.PA_Number.ReadOnly = True
        '
        'nDepId
        '
        Me.nDepId.DataPropertyName = "nDepId"
        Me.nDepId.HeaderText = "Dependant"
        Me.nDepId.Name = "nDepId"
        '
        'tSurname
        '
        Me.tSurname.DataPropertyName = "tSurname"
        Me.tSurname.HeaderText = "Surname"
        Me.tSurname.Name = "tSurname"
        '
        'tNames
        '
        Me.tNames.DataPropertyName = "tNames"
        Me.tNames.HeaderText = "Name"
        Me.tNames.Name = "tNames"
        '
        'tTitle
        '
        Me.tTitle.DataPropertyName = "tTitle"
        Me.tTitle.HeaderText = "Practice"
        Me.tTitle.Name = "tTitle"
        '
        'Expr1
        '
        Me.Expr1.DataPropertyName = "Expr1"
        Me.Expr1.HeaderText = "Doctor"
        Me.Expr1.Name = "Expr1"
        '
        'Expr2
        '
        Me.Expr2.DataPropertyName = "Expr2"
        Me.Expr2.HeaderText = "Dr. Names"
        Me.Expr2.Name = "Expr2"
        '
        'FKMemberIDDataGridViewTextBoxColumn1
        '
        Me.FKMemberIDDataGridViewTextBoxColumn1.DataPropertyName = "FK_MemberID"
        Me.FKMemberIDDataGridViewTextBoxColumn1.HeaderText = "FK_MemberID"
        Me.FKMemberIDDataGridViewTextBoxColumn1.Name = "FKMemberIDDataGridViewTextBoxColumn1"
        Me.FKMemberIDDataGridViewTextBoxColumn1.Visible = False
        '
        'TStatusDataGridViewTextBoxColumn
        '
        Me.TStatusDataGridViewTextBoxColumn.DataPropertyName = "tStatus"
        Me.TStatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.TStatusDataGridViewTextBoxColumn.Name = "TStatusDataGridViewTextBoxColumn"
        '
        'ClaimedAmt
        '
        Me.ClaimedAmt.DataPropertyName = "ClaimedAmt"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ClaimedAmt.DefaultCellStyle = DataGridViewCellStyle4
        Me.ClaimedAmt.HeaderText = "Requested"
        Me.ClaimedAmt.Name = "ClaimedAmt"
        '
        'BenefitAmt
        '
        Me.BenefitAmt.DataPropertyName = "BenefitAmt"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.BenefitAmt.DefaultCellStyle = DataGridViewCellStyle5
        Me.BenefitAmt.HeaderText = "Approved"
        Me.BenefitAmt.Name = "BenefitAmt"
        '
        'TblAuthorityBindingSource
        '
        Me.TblAuthorityBindingSource.DataMember = "lstAuthorityDetails"
        Me.TblAuthorityBindingSource.DataSource = Me.DsMember
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Azure
        Me.TabPage5.Controls.Add(Me.GroupBox1)
        Me.TabPage5.Controls.Add(Me.DataGridView3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(192, 74)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Claims"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(0, 65)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(6, 35)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(151, 17)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "Show claims in warehouse"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(253, 8)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(114, 23)
        Me.Button5.TabIndex = 3
        Me.Button5.Text = "Apply filters ----->"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(6, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(250, 17)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "Hide duplications (Posible Dups marked in pink)"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(854, 10)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(95, 20)
        Me.TextBox3.TabIndex = 1
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(354, 10)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(95, 20)
        Me.TextBox2.TabIndex = 0
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToOrderColumns = True
        Me.DataGridView3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.LightSkyBlue
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn2, Me.TBatchNoDataGridViewTextBoxColumn, Me.tClaimNo, Me.TMemberNoDataGridViewTextBoxColumn, Me.tDepNo, Me.tDepName, Me.DServInDataGridViewTextBoxColumn, Me.tTariffCode, Me.nUnits, Me.tModifier, Me.tLineAmt, Me.nLineAmt_Member, Me.nDepAge, Me.FK_HeaderID, Me.bErr, Me.tToothNo, Me.blnReverseRequestCol})
        Me.DataGridView3.DataSource = Me.MyClaimHeaderDtlsBindingSource
        Me.ErrorProvider1.SetIconAlignment(Me.DataGridView3, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.DataGridView3.Location = New System.Drawing.Point(8, 77)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView3.RowTemplate.Height = 24
        Me.DataGridView3.Size = New System.Drawing.Size(176, 0)
        Me.DataGridView3.TabIndex = 0
        '
        'IdDataGridViewTextBoxColumn2
        '
        Me.IdDataGridViewTextBoxColumn2.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn2.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn2.Name = "IdDataGridViewTextBoxColumn2"
        Me.IdDataGridViewTextBoxColumn2.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn2.Visible = False
        '
        'TBatchNoDataGridViewTextBoxColumn
        '
        Me.TBatchNoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.TBatchNoDataGridViewTextBoxColumn.DataPropertyName = "tBatchNo"
        Me.TBatchNoDataGridViewTextBoxColumn.HeaderText = "Batch"
        Me.TBatchNoDataGridViewTextBoxColumn.Name = "TBatchNoDataGridViewTextBoxColumn"
        Me.TBatchNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.TBatchNoDataGridViewTextBoxColumn.Width = 5
        '
        'tClaimNo
        '
        Me.tClaimNo.DataPropertyName = "tClaimNo"
        Me.tClaimNo.HeaderText = "Claim No"
        Me.tClaimNo.Name = "tClaimNo"
        Me.tClaimNo.ReadOnly = True
        '
        'TMemberNoDataGridViewTextBoxColumn
        '
        Me.TMemberNoDataGridViewTextBoxColumn.DataPropertyName = "tMemberNo"
        Me.TMemberNoDataGridViewTextBoxColumn.HeaderText = "tMemberNo"
        Me.TMemberNoDataGridViewTextBoxColumn.Name = "TMemberNoDataGridViewTextBoxColumn"
        Me.TMemberNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.TMemberNoDataGridViewTextBoxColumn.Visible = False
        '
        'tDepNo
        '
        Me.tDepNo.DataPropertyName = "tDepNo"
        Me.tDepNo.HeaderText = "Dependant"
        Me.tDepNo.Name = "tDepNo"
        Me.tDepNo.ReadOnly = True
        '
        'tDepName
        '
        Me.tDepName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.tDepName.DataPropertyName = "tDepName"
        Me.tDepName.HeaderText = "Name"
        Me.tDepName.Name = "tDepName"
        Me.tDepName.ReadOnly = True
        Me.tDepName.Width = 5
        '
        'DServInDataGridViewTextBoxColumn
        '
        Me.DServInDataGridViewTextBoxColumn.DataPropertyName = "dServIn"
        Me.DServInDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DServInDataGridViewTextBoxColumn.Name = "DServInDataGridViewTextBoxColumn"
        Me.DServInDataGridViewTextBoxColumn.ReadOnly = True
        '
        'tTariffCode
        '
        Me.tTariffCode.DataPropertyName = "tTariffCode"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tTariffCode.DefaultCellStyle = DataGridViewCellStyle3
        Me.tTariffCode.HeaderText = "Tariff Code"
        Me.tTariffCode.Name = "tTariffCode"
        Me.tTariffCode.ReadOnly = True
        '
        'nUnits
        '
        Me.nUnits.DataPropertyName = "nUnits"
        Me.nUnits.HeaderText = "Units"
        Me.nUnits.Name = "nUnits"
        Me.nUnits.ReadOnly = True
        '
        'tModifier
        '
        Me.tModifier.DataPropertyName = "tModifier"
        Me.tModifier.HeaderText = "Modifier"
        Me.tModifier.Name = "tModifier"
        Me.tModifier.ReadOnly = True
        '
        'tLineAmt
        '
        Me.tLineAmt.DataPropertyName = "tLineAmt"
        Me.tLineAmt.HeaderText = "Claim amount"
        Me.tLineAmt.Name = "tLineAmt"
        Me.tLineAmt.ReadOnly = True
        '
        'nLineAmt_Member
        '
        Me.nLineAmt_Member.DataPropertyName = "nLineAmt_Member"
        Me.nLineAmt_Member.HeaderText = "nLineAmt_Member"
        Me.nLineAmt_Member.Name = "nLineAmt_Member"
        Me.nLineAmt_Member.ReadOnly = True
        Me.nLineAmt_Member.Visible = False
        '
        'nDepAge
        '
        Me.nDepAge.DataPropertyName = "nDepAge"
        Me.nDepAge.HeaderText = "Age"
        Me.nDepAge.Name = "nDepAge"
        Me.nDepAge.ReadOnly = True
        '
        'FK_HeaderID
        '
        Me.FK_HeaderID.DataPropertyName = "FK_HeaderID"
        Me.FK_HeaderID.HeaderText = "FK_HeaderID"
        Me.FK_HeaderID.Name = "FK_HeaderID"
        Me.FK_HeaderID.ReadOnly = True
        Me.FK_HeaderID.Visible = False
        '
        'bErr
        '
        Me.bErr.DataPropertyName = "bErr"
        Me.bErr.HeaderText = "bErr"
        Me.bErr.Name = "bErr"
        Me.bErr.ReadOnly = True
        Me.bErr.Visible = False
        '
        'tToothNo
        '
        Me.tToothNo.DataPropertyName = "tToothNo"
        Me.tToothNo.HeaderText = "ToothNo/s"
        Me.tToothNo.Name = "tToothNo"
        Me.tToothNo.ReadOnly = True
        '
        'blnReverseRequestCol
        '
        Me.blnReverseRequestCol.DataPropertyName = "blnReverseRequest"
        Me.blnReverseRequestCol.HeaderText = "Reversed"
        Me.blnReverseRequestCol.Name = "blnReverseRequestCol"
        Me.blnReverseRequestCol.ReadOnly = True
        Me.blnReverseRequestCol.Visible = False
        '
        'MyClaimHeaderDtlsBindingSource
        '
        Me.MyClaimHeaderDtlsBindingSource.DataMember = "My_ClaimHeaderDtls"
        Me.MyClaimHeaderDtlsBindingSource.DataSource = Me.DsClaims
        '
        'DsClaims
        '
        Me.DsClaims.DataSetName = "dsClaims"
        Me.DsClaims.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6.Controls.Add(Me.Button6)
        Me.TabPage6.Controls.Add(Me.Button4)
        Me.TabPage6.Controls.Add(Me.Button3)
        Me.TabPage6.Controls.Add(Me.DataGridView4)
        Me.TabPage6.Controls.Add(Me.TeethDiagram2)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(192, 74)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Tooth Chart"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(169, 555)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(140, 23)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Show warehouse claims"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(88, 555)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Print "
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(7, 555)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Restore Grid"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBatchNoDataGridViewTextBoxColumn1, Me.TClaimNoDataGridViewTextBoxColumn, Me.TMemberNoDataGridViewTextBoxColumn1, Me.TPracticeNoDataGridViewTextBoxColumn, Me.NUnitsDataGridViewTextBoxColumn, Me.NTotAmtDataGridViewTextBoxColumn, Me.NLineAmtTotDataGridViewTextBoxColumn, Me.TInBalanceDataGridViewTextBoxColumn, Me.TLastUserDataGridViewTextBoxColumn, Me.NLineNoDataGridViewTextBoxColumn, Me.TDepNoDataGridViewTextBoxColumn, Me.TDepNameDataGridViewTextBoxColumn, Me.DServInDataGridViewTextBoxColumn1, Me.TTariffCodeDataGridViewTextBoxColumn, Me.TLineAmtDataGridViewTextBoxColumn, Me.NLineAmtMemberDataGridViewTextBoxColumn, Me.NLineAmtBenefitDataGridViewTextBoxColumn, Me.DUpdateDateDataGridViewTextBoxColumn, Me.DLastUpdateDataGridViewTextBoxColumn, Me.HeaderIDDataGridViewTextBoxColumn, Me.DetailsIDDataGridViewTextBoxColumn, Me.TToothNoDataGridViewTextBoxColumn, Me.FKSchemeIDDataGridViewTextBoxColumn, Me.TSchemeNameDataGridViewTextBoxColumn, Me.TypeProcedureDataGridViewTextBoxColumn})
        Me.DataGridView4.DataSource = Me.LstClaimPatientHistoryBindingSource
        Me.DataGridView4.Location = New System.Drawing.Point(7, 287)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.Size = New System.Drawing.Size(0, 262)
        Me.DataGridView4.TabIndex = 3
        '
        'TBatchNoDataGridViewTextBoxColumn1
        '
        Me.TBatchNoDataGridViewTextBoxColumn1.DataPropertyName = "tBatchNo"
        Me.TBatchNoDataGridViewTextBoxColumn1.HeaderText = "Batch"
        Me.TBatchNoDataGridViewTextBoxColumn1.Name = "TBatchNoDataGridViewTextBoxColumn1"
        Me.TBatchNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TClaimNoDataGridViewTextBoxColumn
        '
        Me.TClaimNoDataGridViewTextBoxColumn.DataPropertyName = "tClaimNo"
        Me.TClaimNoDataGridViewTextBoxColumn.HeaderText = "Claim No"
        Me.TClaimNoDataGridViewTextBoxColumn.Name = "TClaimNoDataGridViewTextBoxColumn"
        Me.TClaimNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TMemberNoDataGridViewTextBoxColumn1
        '
        Me.TMemberNoDataGridViewTextBoxColumn1.DataPropertyName = "tMemberNo"
        Me.TMemberNoDataGridViewTextBoxColumn1.HeaderText = "Member No"
        Me.TMemberNoDataGridViewTextBoxColumn1.Name = "TMemberNoDataGridViewTextBoxColumn1"
        Me.TMemberNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TPracticeNoDataGridViewTextBoxColumn
        '
        Me.TPracticeNoDataGridViewTextBoxColumn.DataPropertyName = "tPracticeNo"
        Me.TPracticeNoDataGridViewTextBoxColumn.HeaderText = "Practice No"
        Me.TPracticeNoDataGridViewTextBoxColumn.Name = "TPracticeNoDataGridViewTextBoxColumn"
        Me.TPracticeNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NUnitsDataGridViewTextBoxColumn
        '
        Me.NUnitsDataGridViewTextBoxColumn.DataPropertyName = "nUnits"
        Me.NUnitsDataGridViewTextBoxColumn.HeaderText = "Units"
        Me.NUnitsDataGridViewTextBoxColumn.Name = "NUnitsDataGridViewTextBoxColumn"
        Me.NUnitsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NTotAmtDataGridViewTextBoxColumn
        '
        Me.NTotAmtDataGridViewTextBoxColumn.DataPropertyName = "nTotAmt"
        Me.NTotAmtDataGridViewTextBoxColumn.HeaderText = "nTotAmt"
        Me.NTotAmtDataGridViewTextBoxColumn.Name = "NTotAmtDataGridViewTextBoxColumn"
        Me.NTotAmtDataGridViewTextBoxColumn.ReadOnly = True
        Me.NTotAmtDataGridViewTextBoxColumn.Visible = False
        '
        'NLineAmtTotDataGridViewTextBoxColumn
        '
        Me.NLineAmtTotDataGridViewTextBoxColumn.DataPropertyName = "nLineAmtTot"
        Me.NLineAmtTotDataGridViewTextBoxColumn.HeaderText = "nLineAmtTot"
        Me.NLineAmtTotDataGridViewTextBoxColumn.Name = "NLineAmtTotDataGridViewTextBoxColumn"
        Me.NLineAmtTotDataGridViewTextBoxColumn.ReadOnly = True
        Me.NLineAmtTotDataGridViewTextBoxColumn.Visible = False
        '
        'TInBalanceDataGridViewTextBoxColumn
        '
        Me.TInBalanceDataGridViewTextBoxColumn.DataPropertyName = "tInBalance"
        Me.TInBalanceDataGridViewTextBoxColumn.HeaderText = "tInBalance"
        Me.TInBalanceDataGridViewTextBoxColumn.Name = "TInBalanceDataGridViewTextBoxColumn"
        Me.TInBalanceDataGridViewTextBoxColumn.ReadOnly = True
        Me.TInBalanceDataGridViewTextBoxColumn.Visible = False
        '
        'TLastUserDataGridViewTextBoxColumn
        '
        Me.TLastUserDataGridViewTextBoxColumn.DataPropertyName = "tLastUser"
        Me.TLastUserDataGridViewTextBoxColumn.HeaderText = "tLastUser"
        Me.TLastUserDataGridViewTextBoxColumn.Name = "TLastUserDataGridViewTextBoxColumn"
        Me.TLastUserDataGridViewTextBoxColumn.ReadOnly = True
        Me.TLastUserDataGridViewTextBoxColumn.Visible = False
        '
        'NLineNoDataGridViewTextBoxColumn
        '
        Me.NLineNoDataGridViewTextBoxColumn.DataPropertyName = "nLineNo"
        Me.NLineNoDataGridViewTextBoxColumn.HeaderText = "nLineNo"
        Me.NLineNoDataGridViewTextBoxColumn.Name = "NLineNoDataGridViewTextBoxColumn"
        Me.NLineNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NLineNoDataGridViewTextBoxColumn.Visible = False
        '
        'TDepNoDataGridViewTextBoxColumn
        '
        Me.TDepNoDataGridViewTextBoxColumn.DataPropertyName = "tDepNo"
        Me.TDepNoDataGridViewTextBoxColumn.HeaderText = "Dep No"
        Me.TDepNoDataGridViewTextBoxColumn.Name = "TDepNoDataGridViewTextBoxColumn"
        Me.TDepNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TDepNameDataGridViewTextBoxColumn
        '
        Me.TDepNameDataGridViewTextBoxColumn.DataPropertyName = "tDepName"
        Me.TDepNameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.TDepNameDataGridViewTextBoxColumn.Name = "TDepNameDataGridViewTextBoxColumn"
        Me.TDepNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DServInDataGridViewTextBoxColumn1
        '
        Me.DServInDataGridViewTextBoxColumn1.DataPropertyName = "dServIn"
        Me.DServInDataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DServInDataGridViewTextBoxColumn1.Name = "DServInDataGridViewTextBoxColumn1"
        Me.DServInDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TTariffCodeDataGridViewTextBoxColumn
        '
        Me.TTariffCodeDataGridViewTextBoxColumn.DataPropertyName = "tTariffCode"
        Me.TTariffCodeDataGridViewTextBoxColumn.HeaderText = "Tariff"
        Me.TTariffCodeDataGridViewTextBoxColumn.Name = "TTariffCodeDataGridViewTextBoxColumn"
        Me.TTariffCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TLineAmtDataGridViewTextBoxColumn
        '
        Me.TLineAmtDataGridViewTextBoxColumn.DataPropertyName = "tLineAmt"
        Me.TLineAmtDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.TLineAmtDataGridViewTextBoxColumn.Name = "TLineAmtDataGridViewTextBoxColumn"
        Me.TLineAmtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NLineAmtMemberDataGridViewTextBoxColumn
        '
        Me.NLineAmtMemberDataGridViewTextBoxColumn.DataPropertyName = "nLineAmt_Member"
        Me.NLineAmtMemberDataGridViewTextBoxColumn.HeaderText = "nLineAmt_Member"
        Me.NLineAmtMemberDataGridViewTextBoxColumn.Name = "NLineAmtMemberDataGridViewTextBoxColumn"
        Me.NLineAmtMemberDataGridViewTextBoxColumn.ReadOnly = True
        Me.NLineAmtMemberDataGridViewTextBoxColumn.Visible = False
        '
        'NLineAmtBenefitDataGridViewTextBoxColumn
        '
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.DataPropertyName = "nLineAmt_Benefit"
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.HeaderText = "nLineAmt_Benefit"
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.Name = "NLineAmtBenefitDataGridViewTextBoxColumn"
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.ReadOnly = True
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.Visible = False
        '
        'DUpdateDateDataGridViewTextBoxColumn
        '
        Me.DUpdateDateDataGridViewTextBoxColumn.DataPropertyName = "dUpdateDate"
        Me.DUpdateDateDataGridViewTextBoxColumn.HeaderText = "dUpdateDate"
        Me.DUpdateDateDataGridViewTextBoxColumn.Name = "DUpdateDateDataGridViewTextBoxColumn"
        Me.DUpdateDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DUpdateDateDataGridViewTextBoxColumn.Visible = False
        '
        'DLastUpdateDataGridViewTextBoxColumn
        '
        Me.DLastUpdateDataGridViewTextBoxColumn.DataPropertyName = "dLastUpdate"
        Me.DLastUpdateDataGridViewTextBoxColumn.HeaderText = "dLastUpdate"
        Me.DLastUpdateDataGridViewTextBoxColumn.Name = "DLastUpdateDataGridViewTextBoxColumn"
        Me.DLastUpdateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DLastUpdateDataGridViewTextBoxColumn.Visible = False
        '
        'HeaderIDDataGridViewTextBoxColumn
        '
        Me.HeaderIDDataGridViewTextBoxColumn.DataPropertyName = "HeaderID"
        Me.HeaderIDDataGridViewTextBoxColumn.HeaderText = "HeaderID"
        Me.HeaderIDDataGridViewTextBoxColumn.Name = "HeaderIDDataGridViewTextBoxColumn"
        Me.HeaderIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.HeaderIDDataGridViewTextBoxColumn.Visible = False
        '
        'DetailsIDDataGridViewTextBoxColumn
        '
        Me.DetailsIDDataGridViewTextBoxColumn.DataPropertyName = "DetailsID"
        Me.DetailsIDDataGridViewTextBoxColumn.HeaderText = "DetailsID"
        Me.DetailsIDDataGridViewTextBoxColumn.Name = "DetailsIDDataGridViewTextBoxColumn"
        Me.DetailsIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.DetailsIDDataGridViewTextBoxColumn.Visible = False
        '
        'TToothNoDataGridViewTextBoxColumn
        '
        Me.TToothNoDataGridViewTextBoxColumn.DataPropertyName = "tToothNo"
        Me.TToothNoDataGridViewTextBoxColumn.HeaderText = "Tooth"
        Me.TToothNoDataGridViewTextBoxColumn.Name = "TToothNoDataGridViewTextBoxColumn"
        Me.TToothNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FKSchemeIDDataGridViewTextBoxColumn
        '
        Me.FKSchemeIDDataGridViewTextBoxColumn.DataPropertyName = "FK_SchemeID"
        Me.FKSchemeIDDataGridViewTextBoxColumn.HeaderText = "FK_SchemeID"
        Me.FKSchemeIDDataGridViewTextBoxColumn.Name = "FKSchemeIDDataGridViewTextBoxColumn"
        Me.FKSchemeIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.FKSchemeIDDataGridViewTextBoxColumn.Visible = False
        '
        'TSchemeNameDataGridViewTextBoxColumn
        '
        Me.TSchemeNameDataGridViewTextBoxColumn.DataPropertyName = "tSchemeName"
        Me.TSchemeNameDataGridViewTextBoxColumn.HeaderText = "Scheme"
        Me.TSchemeNameDataGridViewTextBoxColumn.Name = "TSchemeNameDataGridViewTextBoxColumn"
        Me.TSchemeNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TypeProcedureDataGridViewTextBoxColumn
        '
        Me.TypeProcedureDataGridViewTextBoxColumn.DataPropertyName = "Type_Procedure"
        Me.TypeProcedureDataGridViewTextBoxColumn.HeaderText = "Procedure Type"
        Me.TypeProcedureDataGridViewTextBoxColumn.Name = "TypeProcedureDataGridViewTextBoxColumn"
        Me.TypeProcedureDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LstClaimPatientHistoryBindingSource
        '
        Me.LstClaimPatientHistoryBindingSource.DataMember = "lstClaimPatientHistory"
        Me.LstClaimPatientHistoryBindingSource.DataSource = Me.DsMember
        '
        'TeethDiagram2
        '
        Me.TeethDiagram2.BackColor = System.Drawing.Color.White
        Me.TeethDiagram2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TeethDiagram2.Location = New System.Drawing.Point(6, 6)
        Me.TeethDiagram2.Name = "TeethDiagram2"
        Me.TeethDiagram2.PatName = Nothing
        Me.TeethDiagram2.Size = New System.Drawing.Size(900, 259)
        Me.TeethDiagram2.TabIndex = 2
        Me.TeethDiagram2.ToothNo = Nothing
        '
        'TblMemDetailsBindingSource
        '
        Me.TblMemDetailsBindingSource.DataMember = "tblMemDetails_tblMemScheme"
        Me.TblMemDetailsBindingSource.DataSource = Me.TblMemSchemeBindingSource
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'TblMemDetailstblMemSchemeBindingSource
        '
        Me.TblMemDetailstblMemSchemeBindingSource.DataMember = "tblMemDetails_tblMemScheme"
        Me.TblMemDetailstblMemSchemeBindingSource.DataSource = Me.TblMemSchemeBindingSource
        '
        'DsValueLists
        '
        Me.DsValueLists.DataSetName = "dsValueLists"
        Me.DsValueLists.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsValueListsBindingSource
        '
        Me.DsValueListsBindingSource.DataSource = Me.DsValueLists
        Me.DsValueListsBindingSource.Position = 0
        '
        'TblClaimHeaderBindingSource
        '
        Me.TblClaimHeaderBindingSource.DataMember = "tblClaimHeader"
        Me.TblClaimHeaderBindingSource.DataSource = Me.DsClaims
        '
        'TblClaimHeaderTableAdapter
        '
        Me.TblClaimHeaderTableAdapter.ClearBeforeFill = True
        '
        'My_ClaimHeaderDtlsTableAdapter1
        '
        Me.My_ClaimHeaderDtlsTableAdapter1.ClearBeforeFill = True
        '
        'Warehouse_MemberDetailsTableAdapter1
        '
        Me.Warehouse_MemberDetailsTableAdapter1.ClearBeforeFill = True
        '
        'TblMemSchemeTableAdapter1
        '
        Me.TblMemSchemeTableAdapter1.ClearBeforeFill = True
        '
        'TblMemDetailsTableAdapter1
        '
        Me.TblMemDetailsTableAdapter1.ClearBeforeFill = True
        '
        'TblValueListTableAdapter
        '
        Me.TblValueListTableAdapter.ClearBeforeFill = True
        '
        'TblMemOrthodonticsTableAdapter1
        '
        Me.TblMemOrthodonticsTableAdapter1.ClearBeforeFill = True
        '
        'TblAuthorityTableAdapter1
        '
        Me.TblAuthorityTableAdapter1.ClearBeforeFill = True
        '
        'LstAuthorityDetailsTableAdapter
        '
        Me.LstAuthorityDetailsTableAdapter.ClearBeforeFill = True
        '
        'TblSchemeTableTableAdapter1
        '
        Me.TblSchemeTableTableAdapter1.ClearBeforeFill = True
        '
        'LstClaimPatientHistoryTableAdapter
        '
        Me.LstClaimPatientHistoryTableAdapter.ClearBeforeFill = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.Khaki
        Me.RichTextBox1.Location = New System.Drawing.Point(362, 13)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(288, 59)
        Me.RichTextBox1.TabIndex = 3
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.Khaki
        Me.RichTextBox2.Location = New System.Drawing.Point(310, 9)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(288, 59)
        Me.RichTextBox2.TabIndex = 4
        Me.RichTextBox2.Text = ""
        Me.RichTextBox2.Visible = False
        '
        'frmMember
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1007, 638)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TblMemSchemeBindingNavigator)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmMember"
        Me.Text = "Member Details"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TblMemSchemeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblMemSchemeBindingNavigator.ResumeLayout(False)
        Me.TblMemSchemeBindingNavigator.PerformLayout()
        CType(Me.TblMemSchemeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMemSchemetblValueListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.dgv1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsDGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMemOrthodonticsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblAuthorityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyClaimHeaderDtlsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstClaimPatientHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMemDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMemDetailstblMemSchemeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsValueLists, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsValueListsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblClaimHeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
