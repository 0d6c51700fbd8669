-- db_ITooth_Prod: tables, views and procedures the program's SQL uses (T-SQL, batches split by GO).
CREATE SCHEMA WH
GO
CREATE TABLE [dbo].[Users] (
    [UserID] [int] IDENTITY(1,1) NOT NULL, [Name] [varchar](50) NOT NULL, [Pwd] [nvarchar](50) NULL,
    [UserGuid] [uniqueidentifier] NULL, [Status] [bigint] NULL, [dbServer] [nvarchar](50) NULL, [NewPwd] [bit] NULL,
    CONSTRAINT [PK_Users] PRIMARY KEY ([UserID]) )
GO
CREATE TABLE [dbo].[Roles] (
    [RoleID] [int] NULL, [id] [int] IDENTITY(1,1) NOT NULL, [RoleName] [nvarchar](50) NULL, [RoleSeed] [int] NULL,
    CONSTRAINT [PK_Roles] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[ControlsToRoles] (
    [FKRole] [int] NOT NULL, [MainMenuItem] [nvarchar](100) NOT NULL, [SubMenuItem] [nvarchar](100) NULL,
    [SubSubMenuItem] [nvarchar](100) NULL, [Description] [nvarchar](100) NULL, [Invisible] [bit] NOT NULL DEFAULT 0,
    [Disabled] [bit] NOT NULL DEFAULT 0, [id] [int] IDENTITY(1,1) NOT NULL,
    CONSTRAINT [PK_ControlsToRoles] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[ControlsToUsers] (
    [UserName] [nvarchar](50) NOT NULL, [MainMenuItem] [nvarchar](100) NOT NULL, [SubMenuItem] [nvarchar](100) NULL,
    [SubSubMenuItem] [nvarchar](100) NULL, [Description] [nvarchar](100) NULL, [txtLUPUser] [nvarchar](50) NULL,
    [dteLUPDate] [datetime] NULL, [id] [int] IDENTITY(1,1) NOT NULL,
    CONSTRAINT [PK_ControlsToUsers] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[SecLog] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [System] [nvarchar](50) NULL, [LoggedUser] [nvarchar](50) NULL,
    [NetworkUser] [nvarchar](100) NULL, [UserMachine] [nvarchar](50) NULL, [logDate] [datetime] NULL, [Action] [nvarchar](50) NULL,
    CONSTRAINT [PK_SecLog] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblNotes] (
    [NoteID] [int] IDENTITY(1,1) NOT NULL, [Context] [varchar](100) NULL, [NoteText] [varchar](max) NULL,
    [UserName] [varchar](50) NULL, [NoteDate] [datetime] NULL,
    CONSTRAINT [PK_tblNotes] PRIMARY KEY ([NoteID]) )
GO
CREATE TABLE [dbo].[tblValueList] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [tDescriptor] [varchar](15) NOT NULL, [tDes1] [varchar](15) NULL,
    [tDes2] [varchar](15) NULL, [tValue] [nvarchar](max) NULL,
    CONSTRAINT [PK_tblValueList] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblAddress] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [tType] [nvarchar](max) NULL, [tPhAd1] [nvarchar](max) NULL,
    [tPhAd2] [nvarchar](max) NULL, [tPhAd3] [nvarchar](max) NULL, [tPhAd4] [nvarchar](max) NULL,
    [tPhPosCode] [nvarchar](max) NULL, [tPosAd1] [nvarchar](max) NULL, [tPosAd2] [nvarchar](max) NULL,
    [tPosAd3] [nvarchar](max) NULL, [tPosAd4] [nvarchar](max) NULL, [tPosCode] [nvarchar](max) NULL,
    [tTelNo] [nvarchar](max) NULL, [tFaxNo] [nvarchar](max) NULL, [tCelNo] [nvarchar](max) NULL, [tEmail] [nvarchar](max) NULL,
    CONSTRAINT [PK_tblAddress] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblSchemeTable] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [tSchemeCode] [nvarchar](50) NOT NULL, [tSchemeName] [nvarchar](50) NOT NULL,
    [tOption] [nvarchar](8) NULL, [tMainMemberCode] [char](1) NULL, [dDateTo] [smalldatetime] NULL,
    [dDateFrom] [smalldatetime] NULL, [tStatus] [nvarchar](10) NULL, [tOtionName] [nvarchar](50) NULL,
    [FK_AddressID] [bigint] NULL, [tUser] [nvarchar](50) NULL, [tLogDate] [smalldatetime] NULL,
    [tLogMachine] [nvarchar](50) NULL, [tXrefCode] [nvarchar](50) NULL,
    CONSTRAINT [PK_tblSchemeTable] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblMemScheme] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [FK_SchemeID] [bigint] NULL, [tMemNumber] [nvarchar](50) NULL,
    [tMM_Surname] [nvarchar](50) NULL, [tMM_Name] [nvarchar](50) NULL, [tMM_Title] [nvarchar](10) NULL,
    [tMM_Initials] [nvarchar](10) NULL, [tStatus] [nvarchar](3) NULL, [dLogDate] [datetime] NULL,
    CONSTRAINT [PK_tblMemScheme] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblMemDetails] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [FK_MemberID] [bigint] NOT NULL, [nDepId] [bigint] NOT NULL,
    [tMemType] [nvarchar](20) NULL, [tSurname] [nvarchar](50) NULL, [tNames] [nvarchar](50) NULL,
    [tInitials] [nvarchar](10) NULL, [dDOB] [datetime] NULL, [dDOD] [datetime] NULL, [dSchemeJoin] [smalldatetime] NULL,
    [dSchemeBen] [smalldatetime] NULL, [dSchemeExit] [smalldatetime] NULL, [tSchemeStatus] [nvarchar](10) NULL,
    [tMarStatus] [nvarchar](20) NULL, [tFlag1] [char](1) NULL, [tFlag2] [char](1) NULL, [tFlag3] [char](1) NULL,
    [tIDNo] [nvarchar](20) NULL, [tLogDate] [datetime] NULL, [tLogUser] [nvarchar](50) NULL,
    CONSTRAINT [PK_tblMemDetails] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblMemOrthodontics] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [FK_MemberID] [bigint] NOT NULL, [FK_DependantID] [bigint] NOT NULL,
    [FK_MHCPID] [bigint] NOT NULL, [tAuth] [nvarchar](50) NULL, [mAmount] [decimal](18,2) NULL,
    [mDeposit] [decimal](18,2) NULL, [mInstalment] [decimal](18,2) NULL, [nNoOfInstalements] [decimal](18,2) NULL,
    [mQuoteAmt] [decimal](18,2) NULL, [mQuoteDep] [decimal](18,2) NULL, [tTariffCode] [nvarchar](8) NULL,
    [tLogUser] [nvarchar](50) NULL, [dLogDate] [datetime] NULL, [tSource] [nvarchar](100) NULL,
    [dQuoteDate] [smalldatetime] NULL, [mQuoteNoOfInstallments] [decimal](18,2) NULL, [mQuoteInstalment] [decimal](18,2) NULL,
    [tPrevDeduct] [decimal](18,2) NULL, [dDateFrom] [smalldatetime] NULL, [dDateTo] [smalldatetime] NULL,
    [tStatus] [nvarchar](20) NULL, [tStatusDate] [smalldatetime] NULL, [tBatchNo] [nvarchar](50) NULL,
    CONSTRAINT [PK_tblMemOrthodontics] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblAuthority] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [FK_MemberID] [bigint] NOT NULL, [FK_DependantID] [bigint] NOT NULL,
    [tAuthNo] [nvarchar](12) NULL, [tRefPractice] [nvarchar](8) NULL, [tPrimDiagnoses] [nvarchar](50) NULL,
    [tSecDiagnoses] [nvarchar](50) NULL, [tAddDiagnoses] [nvarchar](50) NULL, [tPrimProc] [nvarchar](50) NULL,
    [tSecProc] [nvarchar](50) NULL, [tAddProc] [nvarchar](50) NULL, [dAdmitDate] [smalldatetime] NULL,
    [dDisDate] [smalldatetime] NULL, [dIODDate] [smalldatetime] NULL, [tAuthType] [nvarchar](50) NULL,
    [tLOS_1] [nvarchar](50) NULL, [dLOS_1] [decimal](18,2) NULL, [t_LOS_2] [nvarchar](50) NULL, [dLOS_2] [decimal](18,2) NULL,
    [tLOS_3] [nvarchar](50) NULL, [dLOS_3] [decimal](18,2) NULL, [nLenght] [decimal](18,2) NULL, [dAmount] [decimal](18,2) NULL,
    [dTotAmount] [decimal](18,2) NULL, [tNotes] [text] NULL, [tStatus] [char](3) NULL, [tReason] [nvarchar](50) NULL,
    [tUser] [nvarchar](50) NULL, [dLogDate] [smalldatetime] NULL, [tMachine] [nvarchar](50) NULL,
    [tToothNo] [nvarchar](50) NULL, [tAttendingPractice] [nvarchar](8) NULL, [tSource] [nvarchar](100) NULL,
    CONSTRAINT [PK_tblAuthority] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblMHCP] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [nGrpPracNo] [nvarchar](7) NULL, [nPracNo] [nvarchar](7) NOT NULL,
    [nPartnerNo] [nvarchar](2) NULL, [nSAMDONo] [text] NULL, [fk_Values_Dicipline] [varchar](3) NULL,
    [tTitle] [nvarchar](12) NULL, [tInitials] [nvarchar](12) NULL, [tPracticeName] [nvarchar](100) NULL,
    [tSurname] [nvarchar](30) NULL, [tLanguage] [nvarchar](20) NULL, [tID] [nvarchar](20) NULL, [tIDType] [text] NULL,
    [tCountry] [text] NULL, [tProvince] [text] NULL, [tPlanCode] [nvarchar](10) NULL, [tPayMethod] [nvarchar](10) NULL,
    [tBank] [text] NULL, [tBnkAccName] [text] NULL, [tBnkBranch] [text] NULL, [tBnkBranchCode] [text] NULL,
    [tBnkAccNo] [text] NULL, [tBnkAccType] [text] NULL, [dRegStartDate] [datetime] NULL, [dRegEndDate] [datetime] NULL,
    [dSusStartDate] [datetime] NULL, [DSusEndDate] [datetime] NULL, [tStatus] [nvarchar](10) NULL, [tLUPUser] [text] NULL,
    [tLUPDate] [datetime] NULL, [FK_AddressID] [bigint] NULL, [tVATNo] [text] NULL,
    CONSTRAINT [PK_tblMHCP] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblTariff] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [tTariffCode] [nvarchar](8) NOT NULL, [tTariffDesc] [nvarchar](50) NULL,
    [nTariffUnit] [decimal](18,2) NULL, [dActiveDate] [smalldatetime] NULL, [dInActiveDate] [smalldatetime] NULL,
    [tTariffFeeStructure] [nvarchar](10) NULL, [tTafiffPriceStructure] [nvarchar](10) NULL, [FK_id_Dicipline] [nvarchar](10) NULL,
    [nTariffNHRPLAmt] [decimal](18,2) NULL, [nSADAAmt] [decimal](18,2) NULL, [nCOIIDamt] [decimal](18,2) NULL,
    [nNVAamt] [decimal](18,2) NULL, [fUnits] [nvarchar](10) NULL, [fMod] [nvarchar](10) NULL, [fHosp] [nvarchar](10) NULL,
    [fTooth] [nvarchar](10) NULL, [fGender] [nvarchar](10) NULL, [fAge] [nvarchar](10) NULL, [fPay] [nvarchar](10) NULL,
    [fSensitive] [nvarchar](10) NULL, [fCharge] [nvarchar](10) NULL, [fk_id_rule] [int] NULL, [fk_itteration] [int] NULL,
    [fk_id_Drule] [int] NULL, [fk_Ditteration] [int] NULL, [fk_id_Hrule] [int] NULL, [fk_Hitteration] [int] NULL,
    [fMeds] [nvarchar](10) NULL,
    CONSTRAINT [PK_tblTariff] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblModifier] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [tModifierCode] [nvarchar](10) NULL, [tTariffCode] [nvarchar](8) NULL,
    [dActiveDate] [datetime] NULL, [dInactiveDate] [datetime] NULL, [fValueInd] [nvarchar](10) NULL,
    [fPercentageInd] [char](1) NULL, [nPercentage] [nvarchar](10) NULL, [nNHRPLamt] [decimal](18,2) NULL,
    [nNHRPLMax] [decimal](18,2) NULL, [nNHRPLMin] [decimal](18,2) NULL, [nSADAAmt] [decimal](18,2) NULL,
    [nSADAMax] [decimal](18,2) NULL, [nSADAMin] [decimal](18,2) NULL, [tLogUser] [nvarchar](50) NULL,
    [dLogDate] [datetime] NULL, [tLogActivity] [nvarchar](50) NULL,
    CONSTRAINT [PK_tblModifier] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblMed] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [tNappiCode] [nvarchar](9) NOT NULL, [tName] [nvarchar](50) NULL,
    [nStrength] [decimal](18,2) NULL, [tUnit] [nvarchar](10) NULL, [nQty] [decimal](18,2) NULL, [tDosage] [nvarchar](10) NULL,
    [tsize] [nvarchar](10) NULL, [dDateFrom] [smalldatetime] NULL, [dDateTo] [smalldatetime] NULL,
    [dPriceDateFrom] [smalldatetime] NULL, [dPriceDateTo] [smalldatetime] NULL, [tExclusion] [nvarchar](10) NULL,
    [tGenCode] [nvarchar](9) NULL, [tGenDesc] [nvarchar](50) NULL, [tGenManufacturer] [nvarchar](50) NULL,
    [tMims] [nvarchar](10) NULL, [fCharge] [char](3) NULL, [fWardChage] [char](3) NULL, [fDispCharge] [char](3) NULL,
    [fTheathreCharge] [char](3) NULL, [Amt] [decimal](18,2) NULL, [VAT] [decimal](18,2) NULL, [tSchedule] [char](1) NULL,
    CONSTRAINT [PK_tblMed] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblLabProtocol] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [tTariffCode] [nvarchar](8) NULL, [tComboCode] [nvarchar](8) NULL,
    [tPrimaryIndicator] [nvarchar](10) NULL, [tUnits] [decimal](18,4) NULL, [tCompulsary] [char](1) NULL, [SeqNo] [int] NULL,
    CONSTRAINT [PK_tblLabProtocol] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblClinRule] (
    [FK_TariffID] [bigint] NULL, [tTariffCode] [nvarchar](8) NOT NULL, [tRuleDesc] [text] NULL,
    [tParm1] [nvarchar](255) NULL, [tParm2] [nvarchar](255) NULL, [tParm3] [nvarchar](255) NULL, [tParm4] [nvarchar](255) NULL,
    [tParm5] [nvarchar](255) NULL, [tparm6] [nvarchar](255) NULL, [tparm7] [nvarchar](255) NULL, [tParm8] [nvarchar](255) NULL,
    [tStatus] [nvarchar](10) NULL, [FK_MesCodeID] [bigint] NULL, [tNormalMessage] [varchar](10) NULL,
    [tOverideMessage] [nvarchar](255) NULL, [tCRType] [nvarchar](12) NOT NULL, [FK_AddInfoID] [bigint] NULL,
    [ID] [int] IDENTITY(1,1) NOT NULL,
    CONSTRAINT [PK_tblClinRule] PRIMARY KEY ([ID]) )
GO
CREATE TABLE [dbo].[tblClinRuleAddInfo] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [fk_ClinRuleID] [bigint] NOT NULL, [fk_TariffID] [bigint] NOT NULL,
    [nQty] [bigint] NULL, [tStatus] [char](1) NULL, [tType] [nvarchar](50) NULL,
    CONSTRAINT [PK_tblClinRuleAddInfo] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tmpClinRuleError] (
    [FK_MemberID] [bigint] NULL, [FK_DepID] [bigint] NULL, [tTarifCode] [nvarchar](8) NULL,
    [dServIn_ThisRec] [smalldatetime] NULL, [dServIn_PrevRec] [smalldatetime] NULL, [tToothNo_ThisRec] [nvarchar](50) NULL,
    [tToothNo_PrevRec] [nvarchar](50) NULL, [id_ThisRec] [bigint] NULL, [id_PrevRec] [bigint] NULL,
    [tParm1] [nvarchar](255) NULL, [tParm2] [nvarchar](255) NULL, [tParm3] [nvarchar](255) NULL, [tParm8] [nvarchar](255) NULL,
    [tErrorCode] [nvarchar](10) NULL, [id] [bigint] IDENTITY(1,1) NOT NULL, [intCounter] [smallint] NULL,
    CONSTRAINT [PK_tmpClinRuleError] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblSchemeLimit] (
    [tTariffCode] [nvarchar](8) NOT NULL, [FK_AddInfoID] [bigint] NULL, [tCRType] [nvarchar](12) NOT NULL,
    [tRuleDesc] [text] NULL, [tParm1] [nvarchar](255) NULL, [tParm2] [nvarchar](255) NULL, [tParm3] [nvarchar](255) NULL,
    [tParm4] [nvarchar](255) NULL, [tParm5] [nvarchar](255) NULL, [tparm6] [nvarchar](255) NULL, [tparm7] [nvarchar](255) NULL,
    [tParm8] [nvarchar](255) NULL, [tStatus] [varchar](10) NULL, [FK_MesCodeID] [bigint] NULL,
    [tNormalMessage] [varchar](10) NULL, [tOverideMessage] [text] NULL, [ID_SchemeLimit] [bigint] IDENTITY(1,1) NOT NULL,
    [FK_SchemeID] [bigint] NULL, [tSchemeCode] [nvarchar](50) NULL, [OptionCode] [nvarchar](8) NULL,
    CONSTRAINT [PK_tblSchemeLimit] PRIMARY KEY ([ID_SchemeLimit]) )
GO
CREATE TABLE [dbo].[tblRuleHeader] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [tbRuleCode] [nvarchar](4) NULL, [tbRuleName] [text] NULL,
    [tbProvPlan] [nvarchar](8) NULL, [dActiveDate] [smalldatetime] NULL, [dInActiveDate] [smalldatetime] NULL,
    [FK_SchemeId] [bigint] NULL, [tbSubRule] [nvarchar](4) NULL, [tbServiceNo] [nvarchar](4) NULL,
    [tbSubRuleName] [text] NULL, [tbServiceName] [text] NULL,
    CONSTRAINT [PK_tblRuleHeader] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblRuleDetail] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [FK_RuleHeaderID] [bigint] NOT NULL, [tbSchemeBen] [nvarchar](3) NULL,
    [tbClaimMax] [decimal](18,0) NULL, [tbItemMax] [decimal](18,0) NULL, [tbDepMax] [decimal](18,0) NULL,
    [tbLevyPercentage] [decimal](18,0) NULL, [tbLevyAmt] [decimal](18,0) NULL, [tbLevyMin] [decimal](18,0) NULL,
    [tbLevyMax] [decimal](18,0) NULL, [tbDiscount] [decimal](18,0) NULL, [tbMedDiscount] [decimal](18,0) NULL,
    [tbFlagError] [char](1) NULL, [tbErrNo] [nvarchar](10) NULL, [tbFlagMotivation] [char](1) NULL, [tbFlagProrata] [char](1) NULL,
    CONSTRAINT [PK_tblRuleDetail] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblBatchSummary] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [tBatchType] [nvarchar](3) NULL, [tBatchUse] [nvarchar](10) NULL,
    [nBatchYear] [bigint] NULL, [nBatchNo] [bigint] NOT NULL, [tBatchNo] [nvarchar](50) NULL, [tStartClaim] [nvarchar](13) NULL,
    [tEndClaim] [nvarchar](13) NULL, [dBatchRegistered] [smalldatetime] NULL, [dBatchReceive] [smalldatetime] NULL,
    [dProcessed] [smalldatetime] NULL, [tStatus] [nvarchar](50) NULL, [tLogUser] [nvarchar](50) NULL,
    [tLogDate] [datetime] NULL, [tFileName] [nvarchar](50) NULL,
    CONSTRAINT [PK_tblBatchSummary] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblBatchDetails] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [FK_tblBatchSummary] [bigint] NOT NULL, [tBatchNo] [nvarchar](50) NULL,
    [tClaimNo] [nvarchar](50) NULL, [tMemberNo] [nvarchar](50) NULL, [nDepID] [bigint] NULL, [nPracNo] [nvarchar](7) NULL,
    [tStatus] [nvarchar](15) NULL, [UsageRef] [bigint] NULL,
    CONSTRAINT [PK_tblBatchDetails] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblClaimHeader] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [tBatchNo] [nvarchar](50) NULL, [tMemberNo] [nvarchar](13) NULL,
    [tPracticeNo] [nvarchar](13) NULL, [tRefPracNo] [nvarchar](13) NULL, [dServIn] [smalldatetime] NULL,
    [dServOut] [smalldatetime] NULL, [tRefNo] [nvarchar](50) NULL, [nTotAmt] [decimal](18,2) NULL,
    [nLineAmtTot] [decimal](18,2) NULL, [tInBalance] [char](1) NULL, [tLastUser] [nvarchar](50) NULL,
    [dLastUpdate] [smalldatetime] NULL, [tPayInd] [char](1) NULL, [tTariffStructure] [varchar](10) NULL,
    [tPriceStructure] [varchar](10) NULL, [tProvPlan] [nvarchar](4) NULL, [tOption] [nvarchar](8) NULL,
    [tStatus] [nvarchar](10) NULL, [tClaimRef#] [nvarchar](15) NULL, [ImportBatchDescriptor] [nvarchar](50) NULL,
    [FK_SchemeID] [bigint] NULL, [tClaimNo] [nvarchar](50) NULL,
    CONSTRAINT [PK_tblClaimHeader] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblClaimDetail] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [FK_HeaderID] [bigint] NULL, [nLineNo] [bigint] NULL, [tDepNo] [smallint] NULL,
    [tDepName] [nvarchar](50) NULL, [dServIn] [smalldatetime] NULL, [dServOut] [smalldatetime] NULL,
    [tTariffCode] [nvarchar](8) NULL, [nUnits] [decimal](18,2) NULL DEFAULT 1, [tOperator] [nvarchar](5) NULL,
    [tFlagModifier] [char](1) NULL, [tFlagHosp] [char](1) NULL, [tICDCode] [char](1) NULL, [TCPTCode] [char](1) NULL,
    [tAuthCode] [nvarchar](15) NULL, [tRefNo] [nvarchar](50) NULL, [tToothNo] [nvarchar](max) NULL,
    [tLineAmt] [decimal](18,2) NULL, [tFlagPMB] [char](1) NULL, [tStatus] [nvarchar](10) NULL, [tFlagMed] [char](1) NULL,
    [tUser] [nvarchar](max) NULL, [dUpdateDate] [datetime] NULL, [bErr] [smallint] NULL,
    [ImportBatchDescriptor] [nvarchar](50) NULL, [nLineAmt_Member] [decimal](18,2) NULL, [nLineAmt_Benefit] [decimal](18,2) NULL,
    [nDepAge] [smallint] NULL, [dDepBirthdate] [smalldatetime] NULL, [tError_Clinical] [nvarchar](255) NULL,
    [tICD] [nvarchar](50) NULL, [FK_MemberDetailID] [bigint] NULL, [tModifier] [nvarchar](50) NULL, [blnReverseRequest] [bit] NULL,
    CONSTRAINT [PK_tblClaimDetail] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblClaimAdd] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [FK_ClaimDetailID] [bigint] NULL, [nTariffAmt] [decimal](18,2) NULL,
    [nMemberAmt] [decimal](18,2) NULL, [nBenefitAmt] [decimal](18,2) NULL, [nRule] [smallint] NULL, [nDrule] [smallint] NULL,
    [nHrule] [smallint] NULL, [dProcessed] [smalldatetime] NULL, [dPaid] [smalldatetime] NULL,
    CONSTRAINT [PK_tblClaimAdd] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblClaimErr] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [FK_ClaimHeaderID] [bigint] NULL, [FK_ClaimDetailID] [bigint] NULL,
    [tErrNo] [int] NULL, [tErrCode] [nvarchar](50) NULL, [nQty] [int] NULL, [tErrInfo] [nvarchar](255) NULL,
    [tMsgCode] [nvarchar](10) NULL, [dDateIn] [datetime] NULL, [tUserName] [nvarchar](50) NULL, [tHostName] [nvarchar](50) NULL,
    CONSTRAINT [PK_tblClaimErr] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblGenClaimHeader] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [tBatchNo] [nvarchar](50) NULL, [tMemberNo] [nvarchar](13) NULL,
    [tPracticeNo] [nvarchar](13) NULL, [tRefPracNo] [nvarchar](13) NULL, [dServIn] [smalldatetime] NULL,
    [dServOut] [smalldatetime] NULL, [tRefNo] [nvarchar](50) NULL, [nTotAmt] [decimal](18,2) NULL,
    [nLineAmtTot] [decimal](18,2) NULL, [tInBalance] [char](1) NULL, [tLastUser] [nvarchar](50) NULL,
    [dLastUpdate] [smalldatetime] NULL, [tPayInd] [char](1) NULL, [tTariffStructure] [varchar](10) NULL,
    [tPriceStructure] [varchar](10) NULL, [tProvPlan] [nvarchar](4) NULL, [tOption] [nvarchar](8) NULL,
    [tStatus] [nvarchar](10) NULL, [tClaimRef#] [nvarchar](15) NULL, [ImportBatchDescriptor] [nvarchar](50) NULL,
    [FK_SchemeID] [bigint] NULL, [tClaimNo] [nvarchar](50) NULL,
    CONSTRAINT [PK_tblGenClaimHeader] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblGenClaimDetail] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [FK_HeaderID] [bigint] NULL, [nLineNo] [bigint] NULL, [tDepNo] [smallint] NULL,
    [tDepName] [nvarchar](50) NULL, [dServIn] [smalldatetime] NULL, [dServOut] [smalldatetime] NULL,
    [tTariffCode] [nvarchar](8) NULL, [nUnits] [decimal](18,2) NULL DEFAULT 1, [tOperator] [nvarchar](5) NULL,
    [tFlagModifier] [char](1) NULL, [tModifier] [nvarchar](50) NULL, [tFlagHosp] [char](1) NULL, [tICDCode] [char](1) NULL,
    [tICD] [nvarchar](50) NULL, [TCPTCode] [char](1) NULL, [tAuthCode] [nvarchar](15) NULL, [tRefNo] [nvarchar](50) NULL,
    [tToothNo] [nvarchar](max) NULL, [tLineAmt] [decimal](18,2) NULL, [tFlagPMB] [char](1) NULL, [tStatus] [nvarchar](10) NULL,
    [tFlagMed] [char](1) NULL, [tUser] [nvarchar](max) NULL, [dUpdateDate] [datetime] NULL, [bErr] [smallint] NULL,
    [ImportBatchDescriptor] [nvarchar](50) NULL, [nLineAmt_Member] [decimal](18,2) NULL, [nLineAmt_Benefit] [decimal](18,2) NULL,
    [nDepAge] [smallint] NULL, [dDepBirthdate] [smalldatetime] NULL, [tError_Clinical] [nvarchar](255) NULL,
    CONSTRAINT [PK_tblGenClaimDetail] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblGenDefaults] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [tImpType] [nvarchar](50) NOT NULL, [nSchemeNo] [bigint] NULL,
    [nLastBatchNo] [bigint] NULL, [tImpConv_Account] [nvarchar](50) NULL, [tImpConv_Practice] [nvarchar](50) NULL,
    [tImpConv_RefPractice] [nvarchar](50) NULL, [tImpConv_MemberNo] [nvarchar](50) NULL, [tImpConv_BatchNo] [nvarchar](50) NULL,
    [tExcelloIndicator] [nvarchar](50) NULL, [dUpdateDate] [datetime] NULL, [dUpdateUser] [nvarchar](50) NULL,
    CONSTRAINT [PK_tblGenDefaults] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblPAHeader] (
    [PA_Number] [bigint] IDENTITY(1,1) NOT NULL, [tClaimNo] [nvarchar](50) NULL, [tMemberNo] [nvarchar](13) NULL,
    [tPracticeNo] [nvarchar](13) NULL, [tTreatingPracNo] [nvarchar](13) NULL, [tRefNo] [nvarchar](50) NULL,
    [tProvPlan] [nvarchar](4) NULL, [tOption] [nvarchar](8) NULL, [tStatus] [nvarchar](3) NULL, [FK_SchemeID] [bigint] NULL,
    [tLastUser] [nvarchar](50) NULL, [dLastUpdate] [smalldatetime] NULL,
    CONSTRAINT [PK_tblPAHeader] PRIMARY KEY ([PA_Number]) )
GO
CREATE TABLE [dbo].[tblPADetail] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [PA_Number] [bigint] NOT NULL, [FK_MemberDetailID] [bigint] NULL,
    [nLineNo] [bigint] NULL, [tDepNo] [nvarchar](3) NULL, [tDepName] [nvarchar](max) NULL, [dServIn] [smalldatetime] NULL,
    [tTariffCode] [nvarchar](8) NULL, [nUnits] [decimal](18,2) NULL, [tToothNo] [nvarchar](50) NULL, [tICD] [nvarchar](50) NULL,
    [tRefNo] [nvarchar](50) NULL, [tLineAmt] [decimal](18,2) NULL, [nLineAmt_Benefit] [decimal](18,2) NULL,
    [dUpdateDate] [datetime] NULL, [bErr] [nvarchar](3) NULL, [tStatus] [nvarchar](10) NULL, [tUser] [nvarchar](50) NULL,
    CONSTRAINT [PK_tblPADetail] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblPALink] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [PA_Number] [bigint] NULL, [FK_PADetailID] [bigint] NULL,
    [FK_HeaderID] [bigint] NULL, [FK_ClaimDetailID] [bigint] NULL, [nUnits] [int] NULL, [dLinkDate] [datetime] NULL,
    CONSTRAINT [PK_tblPALink] PRIMARY KEY ([id]) )
GO
CREATE TABLE [dbo].[tblReturns] (
    [nLineNo] [int] NULL, [F01] [nvarchar](100) NULL, [F02] [nvarchar](100) NULL, [F03] [nvarchar](100) NULL,
    [F04] [nvarchar](100) NULL, [F05] [nvarchar](100) NULL, [F06] [nvarchar](100) NULL, [F07] [nvarchar](100) NULL,
    [F08] [nvarchar](100) NULL, [F09] [nvarchar](100) NULL, [F10] [nvarchar](100) NULL, [F11] [nvarchar](100) NULL,
    [F12] [nvarchar](100) NULL, [F13] [nvarchar](100) NULL, [F14] [nvarchar](100) NULL, [F15] [nvarchar](100) NULL,
    [F16] [nvarchar](100) NULL, [F17] [nvarchar](100) NULL, [F18] [nvarchar](100) NULL, [F19] [nvarchar](100) NULL,
    [tFileName] [nvarchar](255) NULL )
GO
CREATE TABLE [dbo].[BackupHistory] (
    [id] [int] IDENTITY(1,1) NOT NULL, [database_name] [nvarchar](128) NULL, [backup_finish_date] [datetime] NULL,
    CONSTRAINT [PK_BackupHistory] PRIMARY KEY ([id]) )
GO
CREATE TABLE [WH].[ErrorString] (
    [FK_ClaimHeaderID] [bigint] NOT NULL, [FK_ClaimDetailID] [bigint] NOT NULL, [ErrorCodeString] [nvarchar](max) NULL,
    CONSTRAINT [PK_ErrorString] PRIMARY KEY ([FK_ClaimHeaderID], [FK_ClaimDetailID]) )
GO
CREATE TABLE [WH].[ClaimSummary] (
    [id] [bigint] IDENTITY(1,1) NOT NULL, [ClaimID] [nvarchar](50) NULL, [FK_ClaimHeaderID] [bigint] NULL,
    [FK_ClaimDetailID] [bigint] NULL, [FK_SchemeID] [bigint] NULL, [ServiceDate] [smalldatetime] NULL,
    [MemberNo] [nvarchar](13) NULL, [tPracNo] [nvarchar](13) NULL, [DepNo] [smallint] NULL, [TariffCode] [nvarchar](8) NULL,
    [Amount] [decimal](18,2) NULL, [ErrorCodes] [nvarchar](max) NULL, [InstanceNo] [int] NULL, [ExcludeType] [nvarchar](20) NULL,
    CONSTRAINT [PK_ClaimSummary] PRIMARY KEY ([id]) )
GO
CREATE VIEW [WH].[AllClaims] AS
SELECT h.id AS HeaderID, d.id AS DetailID, h.FK_SchemeID, d.dServIn, h.tMemberNo, h.tPracticeNo, d.tDepNo, d.tTariffCode,
       d.tLineAmt, e.ErrorCodeString
FROM dbo.tblClaimHeader h INNER JOIN dbo.tblClaimDetail d ON d.FK_HeaderID = h.id
LEFT OUTER JOIN WH.ErrorString e ON e.FK_ClaimHeaderID = h.id AND e.FK_ClaimDetailID = d.id
GO
CREATE VIEW [dbo].[View_12] AS
SELECT ClaimID, FK_ClaimHeaderID FROM WH.ClaimSummary GROUP BY ClaimID, FK_ClaimHeaderID
GO
CREATE VIEW [dbo].[Warehouse_MemberDetails] AS
SELECT h.tBatchNo, h.tClaimNo, h.tMemberNo, d.tDepNo, d.id, d.FK_HeaderID, d.tDepName, d.dServIn, d.tTariffCode, d.nUnits,
       d.tModifier, d.tLineAmt, d.nLineAmt_Member, d.nDepAge, d.bErr, d.tToothNo, d.blnReverseRequest,
       h.tPracticeNo, h.nTotAmt, h.nLineAmtTot, h.tInBalance, h.tLastUser, d.nLineNo, d.nLineAmt_Benefit, d.dUpdateDate,
       h.dLastUpdate, h.id AS HeaderID, d.id AS DetailsID, h.FK_SchemeID, s.tSchemeName,
       (SELECT MAX(t.tTariffDesc) FROM dbo.tblTariff t WHERE t.tTariffCode = d.tTariffCode) AS Type_Procedure
FROM dbo.tblClaimHeader h INNER JOIN dbo.tblClaimDetail d ON d.FK_HeaderID = h.id
LEFT OUTER JOIN dbo.tblSchemeTable s ON s.id = h.FK_SchemeID
GO
CREATE VIEW [dbo].[My_ClaimHeaderDtls] AS
SELECT h.tBatchNo, h.tClaimNo, h.tMemberNo, d.tDepNo, d.id, d.FK_HeaderID, d.tDepName, d.dServIn, d.tTariffCode, d.nUnits,
       d.tModifier, d.tLineAmt, d.nLineAmt_Member, d.nDepAge, d.bErr, d.tToothNo, d.blnReverseRequest
FROM dbo.tblClaimHeader h INNER JOIN dbo.tblClaimDetail d ON d.FK_HeaderID = h.id
GO
CREATE VIEW [dbo].[lstClaimHeaderDtls] AS
SELECT h.id, h.tPracticeNo, h.tMemberNo, h.tRefNo, h.nTotAmt, s.tSchemeName, s.tOtionName
FROM dbo.tblClaimHeader h LEFT OUTER JOIN dbo.tblSchemeTable s ON s.id = h.FK_SchemeID
GO
CREATE VIEW [dbo].[lstClaimPatientHistory] AS
SELECT h.tBatchNo, h.tClaimNo, h.tMemberNo, h.tPracticeNo, d.nUnits, h.nTotAmt, h.nLineAmtTot, h.tInBalance, h.tLastUser,
       d.nLineNo, d.tDepNo, d.tDepName, d.dServIn, d.tTariffCode, d.tLineAmt, d.nLineAmt_Member, d.nLineAmt_Benefit,
       d.dUpdateDate, h.dLastUpdate, h.id AS HeaderID, d.id AS DetailsID, d.tToothNo, h.FK_SchemeID, s.tSchemeName,
       (SELECT MAX(t.tTariffDesc) FROM dbo.tblTariff t WHERE t.tTariffCode = d.tTariffCode) AS Type_Procedure, d.bErr
FROM dbo.tblClaimHeader h INNER JOIN dbo.tblClaimDetail d ON d.FK_HeaderID = h.id
INNER JOIN dbo.tblSchemeTable s ON s.id = h.FK_SchemeID
GO
CREATE VIEW [dbo].[lstAuthorityDetails] AS
SELECT p.tToothNo, a.tStatus, a.tLastUser AS tUser, m.tNames, m.tSurname, m.tInitials, c.tSurname AS Expr1,
       c.tInitials AS Expr2, c.tTitle, c.nPracNo, s.tMemNumber, m.nDepId, a.PA_Number, a.tMemberNo, a.tPracticeNo, a.tRefNo,
       a.tProvPlan, a.tOption, a.tTreatingPracNo, p.nLineNo, p.tDepNo, p.tDepName, p.dServIn, p.tTariffCode, p.nUnits, p.tICD,
       p.tRefNo AS Expr3, p.tLineAmt, p.tStatus AS Expr4, p.dUpdateDate, p.bErr, p.nLineAmt_Benefit, m.FK_MemberID,
       a.FK_SchemeID, p.FK_MemberDetailID
FROM dbo.tblPAHeader a INNER JOIN dbo.tblPADetail p ON p.PA_Number = a.PA_Number
INNER JOIN dbo.tblMemDetails m ON m.id = p.FK_MemberDetailID
INNER JOIN dbo.tblMemScheme s ON s.id = m.FK_MemberID
INNER JOIN dbo.tblMHCP c ON c.nPracNo = a.tTreatingPracNo
GO
CREATE VIEW [dbo].[lstMemberDependant] AS
SELECT s.tMemNumber, m.nDepId, s.tMM_Surname, s.tMM_Initials, m.tSurname, m.tNames, s.FK_SchemeID, m.dDOB, m.dDOD
FROM dbo.tblMemScheme s INNER JOIN dbo.tblMemDetails m ON m.FK_MemberID = s.id
GO
CREATE VIEW [dbo].[GetDepDOB] AS
SELECT s.tMemNumber, m.nDepId, m.dDOB, m.FK_MemberID, s.FK_SchemeID
FROM dbo.tblMemScheme s INNER JOIN dbo.tblMemDetails m ON m.FK_MemberID = s.id
GO
CREATE VIEW [dbo].[lstMemberNumbers] AS
SELECT s.tSchemeName, s.tOtionName, COUNT(m.id) AS NoOfContract
FROM dbo.tblSchemeTable s INNER JOIN dbo.tblMemScheme m ON m.FK_SchemeID = s.id
GROUP BY s.tSchemeName, s.tOtionName
GO
CREATE VIEW [dbo].[lstLookupHCP] AS
SELECT tSurname, tInitials, tTitle, id, nGrpPracNo, nPracNo, nPartnerNo, nSAMDONo, fk_Values_Dicipline FROM dbo.tblMHCP
GO
CREATE VIEW [dbo].[lstHCPAddress] AS
SELECT c.tTitle, ISNULL(c.tInitials, '') + ' ' + ISNULL(c.tSurname, '') AS NameofPractice, c.nPracNo, a.tPosAd1, a.tPosAd2,
       a.tPosAd3, a.tPosAd4, a.tPosCode, c.tPracticeName
FROM dbo.tblMHCP c LEFT OUTER JOIN dbo.tblAddress a ON a.id = c.FK_AddressID
GO
CREATE VIEW [dbo].[lstSchemes] AS
SELECT s.id, s.tSchemeCode, s.tSchemeName, s.tOption, s.tOtionName, s.tStatus, s.dDateFrom, s.dDateTo, s.tMainMemberCode,
       s.FK_AddressID, s.tUser, s.tLogDate, a.tType, a.tPhAd1, a.tPhAd2, a.tPhAd3, a.tPhAd4, a.tPhPosCode, a.tPosAd1,
       a.tPosAd2, a.tPosAd3, a.tPosAd4, a.tPosCode, a.tTelNo, a.tFaxNo, a.tCelNo, a.tEmail
FROM dbo.tblSchemeTable s LEFT OUTER JOIN dbo.tblAddress a ON a.id = s.FK_AddressID
GO
CREATE VIEW [dbo].[lstRuleDetails] AS
SELECT h.id, h.FK_SchemeId, h.tbRuleCode, h.tbSubRule, h.tbServiceNo, h.tbRuleName, h.tbSubRuleName, h.tbServiceName,
       h.tbProvPlan, h.dActiveDate, h.dInActiveDate, d.tbSchemeBen, d.tbClaimMax, d.tbItemMax, d.tbDepMax, d.tbLevyPercentage,
       d.tbLevyAmt, d.tbLevyMin, d.tbLevyMax, d.tbDiscount, d.tbFlagError, d.tbMedDiscount, d.tbErrNo, d.tbFlagMotivation,
       d.tbFlagProrata, d.id AS ID_Details, s.tSchemeCode, s.tSchemeName, s.tOption, s.tOtionName
FROM dbo.tblRuleHeader h INNER JOIN dbo.tblSchemeTable s ON s.id = h.FK_SchemeId
LEFT OUTER JOIN dbo.tblRuleDetail d ON d.FK_RuleHeaderID = h.id
GO
CREATE VIEW [dbo].[lstRuleView] AS
SELECT d.FK_RuleHeaderID, d.id AS ID_RuleDetail, h.FK_SchemeId, h.tbRuleCode, h.tbRuleName, h.tbProvPlan, h.dActiveDate,
       h.dInActiveDate, d.tbSchemeBen, d.tbClaimMax, d.tbItemMax, d.tbDepMax, d.tbLevyPercentage, d.tbLevyAmt, d.tbLevyMin,
       d.tbLevyMax, d.tbDiscount, d.tbMedDiscount, d.tbFlagError, d.tbErrNo, d.tbFlagMotivation, d.tbFlagProrata, h.tbSubRule,
       h.tbSubRuleName, h.tbServiceNo, h.tbServiceName, s.tSchemeName, s.tSchemeCode, s.tOtionName, h.id AS ID_RuleHeader, d.id
FROM dbo.tblRuleHeader h INNER JOIN dbo.tblRuleDetail d ON d.FK_RuleHeaderID = h.id
INNER JOIN dbo.tblSchemeTable s ON s.id = h.FK_SchemeId
GO
CREATE VIEW [dbo].[listTariff] AS
SELECT id, tTariffCode, tTariffDesc, nTariffUnit, dActiveDate, dInActiveDate, tTariffFeeStructure, tTafiffPriceStructure,
       FK_id_Dicipline, nTariffNHRPLAmt, nSADAAmt, nCOIIDamt, nNVAamt, fUnits, fMod, fHosp, fTooth, fGender
FROM dbo.tblTariff
GO
CREATE VIEW [dbo].[lstDistinctTariff] AS
SELECT DISTINCT tTariffCode, tTariffDesc AS Des FROM dbo.tblTariff
GO
CREATE VIEW [dbo].[lstDistinctTariffNoScheme] AS
SELECT DISTINCT tTariffCode, tTariffDesc AS Des FROM dbo.tblTariff
GO
CREATE VIEW [dbo].[lstTariffValidation] AS
SELECT id, tTariffCode, tTariffDesc, dActiveDate, dInActiveDate FROM dbo.tblTariff
GO
CREATE VIEW [dbo].[lstDistinctLabProtocol] AS
SELECT DISTINCT l.tTariffCode, t.tTariffDesc
FROM dbo.tblLabProtocol l LEFT OUTER JOIN dbo.tblTariff t ON t.tTariffCode = l.tTariffCode
GO
CREATE VIEW [dbo].[lstDistinctGenClaimScheme] AS
SELECT DISTINCT h.FK_SchemeID, s.tSchemeName
FROM dbo.tblClaimHeader h INNER JOIN dbo.tblSchemeTable s ON s.id = h.FK_SchemeID
GO
CREATE VIEW [dbo].[ViewLastBackup] AS
SELECT database_name AS [DataBase], MAX(backup_finish_date) AS Backup_Date,
       DATEDIFF(day, MAX(backup_finish_date), GETDATE()) AS Days_since_last_Backup
FROM dbo.BackupHistory GROUP BY database_name
GO
CREATE PROCEDURE [dbo].[sp_GetScopeID_ClaimHeader] AS
BEGIN
    SET NOCOUNT ON;
    SELECT @@IDENTITY AS id;
END
GO
CREATE PROCEDURE [dbo].[GetClaimHeaderID] @tRefNo nvarchar(50), @tMemberNo nvarchar(13), @tBatchNo bigint AS
BEGIN
    SET NOCOUNT ON;
    SELECT id FROM dbo.tblClaimHeader
    WHERE tRefNo = @tRefNo AND tMemberNo = @tMemberNo AND tBatchNo = CONVERT(nvarchar(50), @tBatchNo);
END
GO
CREATE PROCEDURE [dbo].[spUpdateHeaderTotals] @nTotAmt decimal(18,2), @nLineAmtTot decimal(18,2), @tInBalance char(1), @id bigint AS
BEGIN
    UPDATE dbo.tblClaimHeader SET nTotAmt = @nTotAmt, nLineAmtTot = @nLineAmtTot, tInBalance = @tInBalance WHERE id = @id;
END
GO
CREATE PROCEDURE [dbo].[spFillBeDescriptor] @tDescriptor varchar(15) AS
BEGIN
    SET NOCOUNT ON;
    SELECT id, tDescriptor, tDes1, tDes2, tValue FROM dbo.tblValueList WHERE tDescriptor = @tDescriptor ORDER BY id;
END
GO
