-- Start-up data only: the administrator (user admin, password admin), the roles frmUserNew offers,
-- and the value lists the screens look up by descriptor.
-- Users.Pwd = iToothSharedCode.Security.HashSHA1: SHA-1 of the UTF-8 bytes, 40 lowercase hex digits.
-- Roles: a ControlsToRoles row applies to roles numbered below its FKRole; the program's own rows use 99.
INSERT INTO [dbo].[Roles] ([RoleID], [RoleName], [RoleSeed]) VALUES (1, 'Administrator', 99);
INSERT INTO [dbo].[Roles] ([RoleID], [RoleName], [RoleSeed]) VALUES (2, 'Super User', 75);
INSERT INTO [dbo].[Roles] ([RoleID], [RoleName], [RoleSeed]) VALUES (3, 'User', 50);
INSERT INTO [dbo].[Roles] ([RoleID], [RoleName], [RoleSeed]) VALUES (4, 'Viewer', 25);
GO
INSERT INTO [dbo].[Users] ([Name], [Pwd], [UserGuid], [Status], [dbServer], [NewPwd])
VALUES ('admin', 'd033e22ae348aeb5660fc2140aec35850c4da997', '3f2504e0-4f89-41d3-9a0c-0305e82c3301', 99, NULL, 0);
GO
-- Clinical rule message codes (frmClinRule: FillByErrorMsg(code, 'CRNormalMsg')); texts as the screen previews them.
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('CRNormalMsg', '400', 'Age Restricted');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('CRNormalMsg', '409', 'Authority required');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('CRNormalMsg', '413', 'Must be together with');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('CRNormalMsg', '417', 'Maximum');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('CRNormalMsg', '443', 'Not together with');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('CRNormalMsg', '448', 'Tooth number required');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('CRNormalMsg', '460', 'Laboratory restriction');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('CRNormalMsg', '484', 'Tariff per type');
-- Clinical rule types (frmClinRule FillClinRules, tDescriptor 'ClinRules'): tDes1 = tblClinRule.tCRType, tValue = the panel the screen opens.
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('ClinRules', 'Age', 'Age Restriction');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('ClinRules', 'Combo', 'Combination validations');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('ClinRules', 'QtyRes', 'Quantity Restrictions');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('ClinRules', 'Other', 'Other Restrictions');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('ClinRules', 'Req', 'Requirement validation');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('ClinRules', 'Lab Codes', 'Laboratory Restrictions');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('ClinRules', 'TarPerType', 'TariffPerType');
-- Scheme limit message codes (frmSchemeLimit FillBySLOnly, checked against tDes1).
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('SLNormalMsg', '417', 'Maximum');
-- Member screen combo lists (frmMember dependants grid: tDes1 is stored, tValue shown): dependant type (tblMemDetails.tMemType; dependant 0 is Main Member) and marital status (tMarStatus).
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('MemType', 'Main Member', 'Main Member');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('MemType', 'Spouse', 'Spouse');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('MemType', 'Child', 'Child');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('MemType', 'Adult', 'Adult dependant');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('MarStatus', 'Single', 'Single');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('MarStatus', 'Married', 'Married');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('MarStatus', 'Divorced', 'Divorced');
INSERT INTO [dbo].[tblValueList] ([tDescriptor], [tDes1], [tValue]) VALUES ('MarStatus', 'Widowed', 'Widowed');
GO
-- General claim import type (frmUpload): its tImpConv_ columns name the file's columns for account, practice,
-- referring practice, member and reference; a batch is tExcelloIndicator and nLastBatchNo + 1.
INSERT INTO [dbo].[tblGenDefaults] ([tImpType], [nLastBatchNo], [tImpConv_Account], [tImpConv_Practice], [tImpConv_RefPractice], [tImpConv_MemberNo], [tImpConv_BatchNo], [tExcelloIndicator]) VALUES ('Excello', 0, 'Account', 'Practice', 'RefPractice', 'MemberNo', 'Reference', 'EX');
GO
