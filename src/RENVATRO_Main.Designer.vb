<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RENVATRO_Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RENVATRO_Main))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ts_Administration = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsi_ManageValueLists = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageMemberListsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_MemberAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_MemberView = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_MemberImport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageMedicinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_ImportReturn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageModifierCodesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClaimSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecurityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateNewUsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_ManUser = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_ManGenRoles = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_ManUsrRoles = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_Roles = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitSystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_HCP = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsi_ListAllHCP = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageProvicersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_Tariffs = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiAddTariff = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiEditTariff = New System.Windows.Forms.ToolStripMenuItem()
        Me.TariffGroupMaintenaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_Rules = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_RulesAdmin = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_RulesClinical = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchemeImitationManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_LabProtocol = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContractsMembersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewMemberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMembersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Claims_ToolStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_MainClaims = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_Claims = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewSearchClaimsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditClaimsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchLettersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_BatchControl = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreAuthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManagePAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkPAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetOrthoStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_AuthBatches = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsGeneral = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_GenImport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_GenClinValidation = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneralClaimReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListErrorsPerHCPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PractionerByAmountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PractionerByDependantsSeenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavingsReportPerSchemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClaimReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WizardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErrorReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsRep_rptSavings_002 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsRep_rptSavings_003 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchControlReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoToReportSelectorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DashboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_About = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ProgressBox = New System.Windows.Forms.GroupBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ProgressBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AllowMerge = False
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_Administration, Me.ts_HCP, Me.ts_Tariffs, Me.ts_Rules, Me.ContractsMembersToolStripMenuItem, Me.Claims_ToolStrip, Me.tsGeneral, Me.ReportsToolStripMenuItem, Me.ts_About})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1173, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'ts_Administration
        '
        Me.ts_Administration.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsi_ManageValueLists, Me.ManageMemberListsToolStripMenuItem, Me.ManageMedicinesToolStripMenuItem, Me.ts_ImportReturn, Me.ManageModifierCodesToolStripMenuItem, Me.ClaimSummaryToolStripMenuItem, Me.SecurityToolStripMenuItem, Me.ExitSystemToolStripMenuItem})
        Me.ts_Administration.Name = "ts_Administration"
        Me.ts_Administration.Size = New System.Drawing.Size(121, 21)
        Me.ts_Administration.Text = "Administration"
        '
        'tsi_ManageValueLists
        '
        Me.tsi_ManageValueLists.Name = "tsi_ManageValueLists"
        Me.tsi_ManageValueLists.Size = New System.Drawing.Size(236, 22)
        Me.tsi_ManageValueLists.Text = "Manage Value Lists"
        '
        'ManageMemberListsToolStripMenuItem
        '
        Me.ManageMemberListsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_MemberAdd, Me.ts_MemberView, Me.ts_MemberImport})
        Me.ManageMemberListsToolStripMenuItem.Name = "ManageMemberListsToolStripMenuItem"
        Me.ManageMemberListsToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.ManageMemberListsToolStripMenuItem.Text = "Manage Member Lists"
        '
        'ts_MemberAdd
        '
        Me.ts_MemberAdd.Name = "ts_MemberAdd"
        Me.ts_MemberAdd.Size = New System.Drawing.Size(219, 22)
        Me.ts_MemberAdd.Text = "Add new member"
        '
        'ts_MemberView
        '
        Me.ts_MemberView.Name = "ts_MemberView"
        Me.ts_MemberView.Size = New System.Drawing.Size(219, 22)
        Me.ts_MemberView.Text = "View / Edit Members"
        '
        'ts_MemberImport
        '
        Me.ts_MemberImport.Name = "ts_MemberImport"
        Me.ts_MemberImport.Size = New System.Drawing.Size(219, 22)
        Me.ts_MemberImport.Text = "Import Members"
        '
        'ManageMedicinesToolStripMenuItem
        '
        Me.ManageMedicinesToolStripMenuItem.Name = "ManageMedicinesToolStripMenuItem"
        Me.ManageMedicinesToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.ManageMedicinesToolStripMenuItem.Text = "Manage Medicines"
        '
        'ts_ImportReturn
        '
        Me.ts_ImportReturn.Name = "ts_ImportReturn"
        Me.ts_ImportReturn.Size = New System.Drawing.Size(236, 22)
        Me.ts_ImportReturn.Text = "Import Return Files"
        '
        'ManageModifierCodesToolStripMenuItem
        '
        Me.ManageModifierCodesToolStripMenuItem.Name = "ManageModifierCodesToolStripMenuItem"
        Me.ManageModifierCodesToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.ManageModifierCodesToolStripMenuItem.Text = "Manage Modifier Codes"
        '
        'ClaimSummaryToolStripMenuItem
        '
        Me.ClaimSummaryToolStripMenuItem.Name = "ClaimSummaryToolStripMenuItem"
        Me.ClaimSummaryToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.ClaimSummaryToolStripMenuItem.Text = "Claim Summary"
        '
        'SecurityToolStripMenuItem
        '
        Me.SecurityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateNewUsersToolStripMenuItem, Me.ts_ManUser, Me.ts_ManGenRoles, Me.ts_ManUsrRoles, Me.ts_Roles})
        Me.SecurityToolStripMenuItem.Name = "SecurityToolStripMenuItem"
        Me.SecurityToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.SecurityToolStripMenuItem.Text = "Security"
        '
        'CreateNewUsersToolStripMenuItem
        '
        Me.CreateNewUsersToolStripMenuItem.Name = "CreateNewUsersToolStripMenuItem"
        Me.CreateNewUsersToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.CreateNewUsersToolStripMenuItem.Text = "Create new users"
        '
        'ts_ManUser
        '
        Me.ts_ManUser.Name = "ts_ManUser"
        Me.ts_ManUser.Size = New System.Drawing.Size(226, 22)
        Me.ts_ManUser.Text = "Manage current users"
        '
        'ts_ManGenRoles
        '
        Me.ts_ManGenRoles.Name = "ts_ManGenRoles"
        Me.ts_ManGenRoles.Size = New System.Drawing.Size(226, 22)
        Me.ts_ManGenRoles.Text = "Manage generic roles"
        '
        'ts_ManUsrRoles
        '
        Me.ts_ManUsrRoles.Name = "ts_ManUsrRoles"
        Me.ts_ManUsrRoles.Size = New System.Drawing.Size(226, 22)
        Me.ts_ManUsrRoles.Text = "Manage user roles"
        '
        'ts_Roles
        '
        Me.ts_Roles.Name = "ts_Roles"
        Me.ts_Roles.Size = New System.Drawing.Size(226, 22)
        Me.ts_Roles.Text = "Manage all roles"
        '
        'ExitSystemToolStripMenuItem
        '
        Me.ExitSystemToolStripMenuItem.Name = "ExitSystemToolStripMenuItem"
        Me.ExitSystemToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.ExitSystemToolStripMenuItem.Text = "Exit System"
        '
        'ts_HCP
        '
        Me.ts_HCP.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsi_ListAllHCP, Me.ManageProvicersToolStripMenuItem})
        Me.ts_HCP.Name = "ts_HCP"
        Me.ts_HCP.Size = New System.Drawing.Size(192, 21)
        Me.ts_HCP.Text = "Heath Care Professionals"
        '
        'tsi_ListAllHCP
        '
        Me.tsi_ListAllHCP.Name = "tsi_ListAllHCP"
        Me.tsi_ListAllHCP.Size = New System.Drawing.Size(197, 22)
        Me.tsi_ListAllHCP.Text = "List all HCP"
        '
        'ManageProvicersToolStripMenuItem
        '
        Me.ManageProvicersToolStripMenuItem.Name = "ManageProvicersToolStripMenuItem"
        Me.ManageProvicersToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ManageProvicersToolStripMenuItem.Text = "Manage Provicers"
        '
        'ts_Tariffs
        '
        Me.ts_Tariffs.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAddTariff, Me.tsmiEditTariff, Me.TariffGroupMaintenaceToolStripMenuItem})
        Me.ts_Tariffs.Name = "ts_Tariffs"
        Me.ts_Tariffs.Size = New System.Drawing.Size(63, 21)
        Me.ts_Tariffs.Text = "Tariffs"
        '
        'tsmiAddTariff
        '
        Me.tsmiAddTariff.Name = "tsmiAddTariff"
        Me.tsmiAddTariff.Size = New System.Drawing.Size(241, 22)
        Me.tsmiAddTariff.Text = "Add / Copy"
        '
        'tsmiEditTariff
        '
        Me.tsmiEditTariff.Name = "tsmiEditTariff"
        Me.tsmiEditTariff.Size = New System.Drawing.Size(241, 22)
        Me.tsmiEditTariff.Text = "View / Edit"
        '
        'TariffGroupMaintenaceToolStripMenuItem
        '
        Me.TariffGroupMaintenaceToolStripMenuItem.Name = "TariffGroupMaintenaceToolStripMenuItem"
        Me.TariffGroupMaintenaceToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.TariffGroupMaintenaceToolStripMenuItem.Text = "Tariff Group Maintenace"
        '
        'ts_Rules
        '
        Me.ts_Rules.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_RulesAdmin, Me.ts_RulesClinical, Me.SchemeImitationManagementToolStripMenuItem, Me.ts_LabProtocol})
        Me.ts_Rules.Name = "ts_Rules"
        Me.ts_Rules.Size = New System.Drawing.Size(144, 21)
        Me.ts_Rules.Text = "Rule Management"
        '
        'ts_RulesAdmin
        '
        Me.ts_RulesAdmin.Name = "ts_RulesAdmin"
        Me.ts_RulesAdmin.Size = New System.Drawing.Size(292, 22)
        Me.ts_RulesAdmin.Text = "Administration"
        '
        'ts_RulesClinical
        '
        Me.ts_RulesClinical.Name = "ts_RulesClinical"
        Me.ts_RulesClinical.Size = New System.Drawing.Size(292, 22)
        Me.ts_RulesClinical.Text = "Clinical rule management"
        '
        'SchemeImitationManagementToolStripMenuItem
        '
        Me.SchemeImitationManagementToolStripMenuItem.Name = "SchemeImitationManagementToolStripMenuItem"
        Me.SchemeImitationManagementToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.SchemeImitationManagementToolStripMenuItem.Text = "Scheme limitation management"
        '
        'ts_LabProtocol
        '
        Me.ts_LabProtocol.Name = "ts_LabProtocol"
        Me.ts_LabProtocol.Size = New System.Drawing.Size(292, 22)
        Me.ts_LabProtocol.Text = "Laboratory Protocols"
        '
        'ContractsMembersToolStripMenuItem
        '
        Me.ContractsMembersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewMemberToolStripMenuItem, Me.ViewMembersToolStripMenuItem})
        Me.ContractsMembersToolStripMenuItem.Name = "ContractsMembersToolStripMenuItem"
        Me.ContractsMembersToolStripMenuItem.Size = New System.Drawing.Size(159, 21)
        Me.ContractsMembersToolStripMenuItem.Text = "Contracts/Members"
        '
        'AddNewMemberToolStripMenuItem
        '
        Me.AddNewMemberToolStripMenuItem.Name = "AddNewMemberToolStripMenuItem"
        Me.AddNewMemberToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.AddNewMemberToolStripMenuItem.Text = "Add New Member"
        '
        'ViewMembersToolStripMenuItem
        '
        Me.ViewMembersToolStripMenuItem.Name = "ViewMembersToolStripMenuItem"
        Me.ViewMembersToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ViewMembersToolStripMenuItem.Text = "View Members"
        '
        'Claims_ToolStrip
        '
        Me.Claims_ToolStrip.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_MainClaims, Me.ts_BatchControl, Me.PreAuthToolStripMenuItem, Me.ts_AuthBatches})
        Me.Claims_ToolStrip.Name = "Claims_ToolStrip"
        Me.Claims_ToolStrip.Size = New System.Drawing.Size(158, 21)
        Me.Claims_ToolStrip.Text = "Claims Management"
        '
        'ts_MainClaims
        '
        Me.ts_MainClaims.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_Claims, Me.ViewSearchClaimsToolStripMenuItem, Me.EditClaimsToolStripMenuItem, Me.BatchLettersToolStripMenuItem})
        Me.ts_MainClaims.Name = "ts_MainClaims"
        Me.ts_MainClaims.Size = New System.Drawing.Size(267, 22)
        Me.ts_MainClaims.Text = "Claims"
        '
        'ts_Claims
        '
        Me.ts_Claims.Name = "ts_Claims"
        Me.ts_Claims.Size = New System.Drawing.Size(220, 22)
        Me.ts_Claims.Text = "Add New Claims"
        '
        'ViewSearchClaimsToolStripMenuItem
        '
        Me.ViewSearchClaimsToolStripMenuItem.Name = "ViewSearchClaimsToolStripMenuItem"
        Me.ViewSearchClaimsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ViewSearchClaimsToolStripMenuItem.Text = "View / Search Claims"
        '
        'EditClaimsToolStripMenuItem
        '
        Me.EditClaimsToolStripMenuItem.Name = "EditClaimsToolStripMenuItem"
        Me.EditClaimsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.EditClaimsToolStripMenuItem.Text = "Edit Claims"
        '
        'BatchLettersToolStripMenuItem
        '
        Me.BatchLettersToolStripMenuItem.Name = "BatchLettersToolStripMenuItem"
        Me.BatchLettersToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.BatchLettersToolStripMenuItem.Text = "Batch Letters"
        '
        'ts_BatchControl
        '
        Me.ts_BatchControl.Name = "ts_BatchControl"
        Me.ts_BatchControl.Size = New System.Drawing.Size(267, 22)
        Me.ts_BatchControl.Text = "Batch Control"
        '
        'PreAuthToolStripMenuItem
        '
        Me.PreAuthToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManagePAToolStripMenuItem, Me.LinkPAToolStripMenuItem, Me.SetOrthoStatusToolStripMenuItem})
        Me.PreAuthToolStripMenuItem.Name = "PreAuthToolStripMenuItem"
        Me.PreAuthToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.PreAuthToolStripMenuItem.Text = "PreAuth "
        '
        'ManagePAToolStripMenuItem
        '
        Me.ManagePAToolStripMenuItem.Name = "ManagePAToolStripMenuItem"
        Me.ManagePAToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ManagePAToolStripMenuItem.Text = "Manage"
        '
        'LinkPAToolStripMenuItem
        '
        Me.LinkPAToolStripMenuItem.Name = "LinkPAToolStripMenuItem"
        Me.LinkPAToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.LinkPAToolStripMenuItem.Text = "Link to claims"
        '
        'SetOrthoStatusToolStripMenuItem
        '
        Me.SetOrthoStatusToolStripMenuItem.Name = "SetOrthoStatusToolStripMenuItem"
        Me.SetOrthoStatusToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.SetOrthoStatusToolStripMenuItem.Text = "Set Ortho status"
        '
        'ts_AuthBatches
        '
        Me.ts_AuthBatches.Name = "ts_AuthBatches"
        Me.ts_AuthBatches.Size = New System.Drawing.Size(267, 22)
        Me.ts_AuthBatches.Text = "View Orth OR Auth Batches"
        '
        'tsGeneral
        '
        Me.tsGeneral.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_GenImport, Me.ts_GenClinValidation, Me.GeneralClaimReportsToolStripMenuItem})
        Me.tsGeneral.Name = "tsGeneral"
        Me.tsGeneral.Size = New System.Drawing.Size(185, 21)
        Me.tsGeneral.Text = "General Claim Validation"
        Me.tsGeneral.Visible = False
        '
        'ts_GenImport
        '
        Me.ts_GenImport.Name = "ts_GenImport"
        Me.ts_GenImport.Size = New System.Drawing.Size(256, 22)
        Me.ts_GenImport.Text = "Import General Claim Files"
        '
        'ts_GenClinValidation
        '
        Me.ts_GenClinValidation.Name = "ts_GenClinValidation"
        Me.ts_GenClinValidation.Size = New System.Drawing.Size(256, 22)
        Me.ts_GenClinValidation.Text = "Run Clinical Validation"
        '
        'GeneralClaimReportsToolStripMenuItem
        '
        Me.GeneralClaimReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListErrorsPerHCPToolStripMenuItem, Me.SavingsReportPerSchemeToolStripMenuItem})
        Me.GeneralClaimReportsToolStripMenuItem.Name = "GeneralClaimReportsToolStripMenuItem"
        Me.GeneralClaimReportsToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.GeneralClaimReportsToolStripMenuItem.Text = "General Claim Reports"
        '
        'ListErrorsPerHCPToolStripMenuItem
        '
        Me.ListErrorsPerHCPToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PractionerByAmountToolStripMenuItem, Me.PractionerByDependantsSeenToolStripMenuItem})
        Me.ListErrorsPerHCPToolStripMenuItem.Name = "ListErrorsPerHCPToolStripMenuItem"
        Me.ListErrorsPerHCPToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.ListErrorsPerHCPToolStripMenuItem.Text = "Top 10 Reports"
        '
        'PractionerByAmountToolStripMenuItem
        '
        Me.PractionerByAmountToolStripMenuItem.Name = "PractionerByAmountToolStripMenuItem"
        Me.PractionerByAmountToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.PractionerByAmountToolStripMenuItem.Text = "Practioner by amount"
        '
        'PractionerByDependantsSeenToolStripMenuItem
        '
        Me.PractionerByDependantsSeenToolStripMenuItem.Name = "PractionerByDependantsSeenToolStripMenuItem"
        Me.PractionerByDependantsSeenToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.PractionerByDependantsSeenToolStripMenuItem.Text = "Practioner by dependants seen"
        '
        'SavingsReportPerSchemeToolStripMenuItem
        '
        Me.SavingsReportPerSchemeToolStripMenuItem.Name = "SavingsReportPerSchemeToolStripMenuItem"
        Me.SavingsReportPerSchemeToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.SavingsReportPerSchemeToolStripMenuItem.Text = "Savings Report per Scheme"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClaimReportsToolStripMenuItem, Me.ErrorReportsToolStripMenuItem, Me.BatchControlReportsToolStripMenuItem, Me.GoToReportSelectorToolStripMenuItem, Me.DashboardToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(75, 21)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'ClaimReportsToolStripMenuItem
        '
        Me.ClaimReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WizardToolStripMenuItem, Me.DesignerToolStripMenuItem})
        Me.ClaimReportsToolStripMenuItem.Name = "ClaimReportsToolStripMenuItem"
        Me.ClaimReportsToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.ClaimReportsToolStripMenuItem.Text = "Custom Reports"
        '
        'WizardToolStripMenuItem
        '
        Me.WizardToolStripMenuItem.Name = "WizardToolStripMenuItem"
        Me.WizardToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.WizardToolStripMenuItem.Text = "Wizard"
        '
        'DesignerToolStripMenuItem
        '
        Me.DesignerToolStripMenuItem.Name = "DesignerToolStripMenuItem"
        Me.DesignerToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.DesignerToolStripMenuItem.Text = "Designer"
        '
        'ErrorReportsToolStripMenuItem
        '
        Me.ErrorReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsRep_rptSavings_002, Me.tsRep_rptSavings_003})
        Me.ErrorReportsToolStripMenuItem.Name = "ErrorReportsToolStripMenuItem"
        Me.ErrorReportsToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.ErrorReportsToolStripMenuItem.Text = "Error Reports"
        '
        'tsRep_rptSavings_002
        '
        Me.tsRep_rptSavings_002.Name = "tsRep_rptSavings_002"
        Me.tsRep_rptSavings_002.Size = New System.Drawing.Size(335, 22)
        Me.tsRep_rptSavings_002.Text = "Clinical Errors per Scheme and Option"
        '
        'tsRep_rptSavings_003
        '
        Me.tsRep_rptSavings_003.Name = "tsRep_rptSavings_003"
        Me.tsRep_rptSavings_003.Size = New System.Drawing.Size(335, 22)
        Me.tsRep_rptSavings_003.Text = "Clinical Errors per Scheme"
        '
        'BatchControlReportsToolStripMenuItem
        '
        Me.BatchControlReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BatchReportToolStripMenuItem})
        Me.BatchControlReportsToolStripMenuItem.Name = "BatchControlReportsToolStripMenuItem"
        Me.BatchControlReportsToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.BatchControlReportsToolStripMenuItem.Text = "Batch Control Reports"
        '
        'BatchReportToolStripMenuItem
        '
        Me.BatchReportToolStripMenuItem.Name = "BatchReportToolStripMenuItem"
        Me.BatchReportToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.BatchReportToolStripMenuItem.Text = "Batch Report"
        '
        'GoToReportSelectorToolStripMenuItem
        '
        Me.GoToReportSelectorToolStripMenuItem.Name = "GoToReportSelectorToolStripMenuItem"
        Me.GoToReportSelectorToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.GoToReportSelectorToolStripMenuItem.Text = "Standard Reports"
        '
        'DashboardToolStripMenuItem
        '
        Me.DashboardToolStripMenuItem.Name = "DashboardToolStripMenuItem"
        Me.DashboardToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.DashboardToolStripMenuItem.Text = "Dashboard"
        '
        'ts_About
        '
        Me.ts_About.Name = "ts_About"
        Me.ts_About.Size = New System.Drawing.Size(63, 21)
        Me.ts_About.Text = "About"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(234, 155)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(416, 232)
        Me.Panel1.TabIndex = 4
        Me.Panel1.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(220, 187)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 21)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Version Number:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.GreenYellow
        Me.Label1.Location = New System.Drawing.Point(93, 187)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 21)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Version Number:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.GreenYellow
        Me.Label4.Location = New System.Drawing.Point(93, 94)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(238, 21)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Label4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.GreenYellow
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(94, 67)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(259, 20)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Welcome to the i-Tooth System"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Teal
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(402, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "x"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(15, 16)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(386, 199)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 520)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 10, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1173, 22)
        Me.StatusStrip1.TabIndex = 6
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.OrangeRed
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Visible = False
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel4.Text = "ToolStripStatusLabel4"
        '
        'ProgressBox
        '
        Me.ProgressBox.Controls.Add(Me.ProgressBar1)
        Me.ProgressBox.Location = New System.Drawing.Point(207, 94)
        Me.ProgressBox.Name = "ProgressBox"
        Me.ProgressBox.Size = New System.Drawing.Size(557, 47)
        Me.ProgressBox.TabIndex = 8
        Me.ProgressBox.TabStop = False
        Me.ProgressBox.Text = "Progress"
        Me.ProgressBox.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(7, 20)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(544, 23)
        Me.ProgressBar1.TabIndex = 0
        '
        'RENVATRO_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1173, 542)
        Me.Controls.Add(Me.ProgressBox)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "RENVATRO_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "I-Tooth   Main Screen"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ProgressBox.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ts_Administration As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsi_ManageValueLists As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_HCP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsi_ListAllHCP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_Tariffs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAddTariff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiEditTariff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_Rules As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Claims_ToolStrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_RulesAdmin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_RulesClinical As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageMemberListsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_MemberAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_MemberView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_MemberImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClaimReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_MainClaims As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageMedicinesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_LabProtocol As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_BatchControl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErrorReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsRep_rptSavings_002 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsRep_rptSavings_003 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_Claims As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewSearchClaimsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditClaimsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BatchControlReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BatchReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_ImportReturn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BatchLettersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsGeneral As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_GenImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_GenClinValidation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralClaimReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListErrorsPerHCPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SavingsReportPerSchemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PractionerByAmountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PractionerByDependantsSeenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoToReportSelectorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ManageModifierCodesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents WizardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClaimSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreAuthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitSystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SchemeImitationManagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DashboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TariffGroupMaintenaceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ContractsMembersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AddNewMemberToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ViewMembersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ManagePAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkPAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressBox As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents SecurityToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CreateNewUsersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ts_ManGenRoles As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel4 As ToolStripStatusLabel
    Friend WithEvents ts_ManUsrRoles As ToolStripMenuItem
    Friend WithEvents ts_ManUser As ToolStripMenuItem
    Friend WithEvents ts_Roles As ToolStripMenuItem
    Friend WithEvents ManageProvicersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SetOrthoStatusToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ts_AuthBatches As ToolStripMenuItem
End Class
