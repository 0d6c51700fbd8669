Namespace dsBatch1TableAdapters
	
	'''<summary>
	'''Represents the connection and commands used to retrieve and save data.
	'''</summary>
	<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.ComponentModel.ToolboxItem(true),  _
	 Global.System.ComponentModel.DataObjectAttribute(true),  _
	 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
		", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
	 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
	Public Class tblBatchSummaryTableAdapter
		Inherits Global.System.ComponentModel.Component
		
		Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
		
		Private _connection As Global.System.Data.SqlClient.SqlConnection
		
		Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
		
		Private _clearBeforeFill As Boolean
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub New()
			MyBase.New
			Me.ClearBeforeFill = true
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
			Get
				If (Me._adapter Is Nothing) Then
					Me.InitAdapter
				End If
				Return Me._adapter
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
			Get
				If (Me._connection Is Nothing) Then
					Me.InitConnection
				End If
				Return Me._connection
			End Get
			Set
				Me._connection = value
				If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
					Me.Adapter.InsertCommand.Connection = value
				End If
				If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
					Me.Adapter.DeleteCommand.Connection = value
				End If
				If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
					Me.Adapter.UpdateCommand.Connection = value
				End If
				Dim i As Integer = 0
				Do While (i < Me.CommandCollection.Length)
					If (Not (Me.CommandCollection(i)) Is Nothing) Then
						CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
					End If
					i = (i + 1)
				Loop
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
			Get
				If (Me._commandCollection Is Nothing) Then
					Me.InitCommandCollection
				End If
				Return Me._commandCollection
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property ClearBeforeFill() As Boolean
			Get
				Return Me._clearBeforeFill
			End Get
			Set
				Me._clearBeforeFill = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitAdapter()
			Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
			Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
			tableMapping.SourceTable = "Table"
			tableMapping.DataSetTable = "tblBatchSummary"
			tableMapping.ColumnMappings.Add("id", "id")
			tableMapping.ColumnMappings.Add("tBatchType", "tBatchType")
			tableMapping.ColumnMappings.Add("tBatchUse", "tBatchUse")
			tableMapping.ColumnMappings.Add("nBatchYear", "nBatchYear")
			tableMapping.ColumnMappings.Add("nBatchNo", "nBatchNo")
			tableMapping.ColumnMappings.Add("tBatchNo", "tBatchNo")
			tableMapping.ColumnMappings.Add("tStartClaim", "tStartClaim")
			tableMapping.ColumnMappings.Add("tEndClaim", "tEndClaim")
			tableMapping.ColumnMappings.Add("dBatchRegistered", "dBatchRegistered")
			tableMapping.ColumnMappings.Add("dBatchReceive", "dBatchReceive")
			tableMapping.ColumnMappings.Add("dProcessed", "dProcessed")
			tableMapping.ColumnMappings.Add("tStatus", "tStatus")
			tableMapping.ColumnMappings.Add("tLogUser", "tLogUser")
			tableMapping.ColumnMappings.Add("tLogDate", "tLogDate")
			tableMapping.ColumnMappings.Add("tFileName", "tFileName")
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.DeleteCommand.Connection = Me.Connection
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[tblBatchSummary] WHERE (([id] = @Original_id) AND ((@IsNull_t"& _ 
				"BatchType = 1 AND [tBatchType] IS NULL) OR ([tBatchType] = @Original_tBatchType)"& _ 
				") AND ((@IsNull_tBatchUse = 1 AND [tBatchUse] IS NULL) OR ([tBatchUse] = @Origin"& _ 
				"al_tBatchUse)) AND ((@IsNull_nBatchYear = 1 AND [nBatchYear] IS NULL) OR ([nBatc"& _ 
				"hYear] = @Original_nBatchYear)) AND ([nBatchNo] = @Original_nBatchNo) AND ((@IsNu"& _ 
				"ll_tBatchNo = 1 AND [tBatchNo] IS NULL) OR ([tBatchNo] = @Original_tBatchNo)) AN"& _ 
				"D ((@IsNull_tStartClaim = 1 AND [tStartClaim] IS NULL) OR ([tStartClaim] = @Orig"& _ 
				"inal_tStartClaim)) AND ((@IsNull_tEndClaim = 1 AND [tEndClaim] IS NULL) OR ([tEn"& _ 
				"dClaim] = @Original_tEndClaim)) AND ((@IsNull_dBatchRegistered = 1 AND [dBatchRe"& _ 
				"gistered] IS NULL) OR ([dBatchRegistered] = @Original_dBatchRegistered)) AND ((@"& _ 
				"IsNull_dBatchReceive = 1 AND [dBatchReceive] IS NULL) OR ([dBatchReceive] = @Ori"& _ 
				"ginal_dBatchReceive)) AND ((@IsNull_dProcessed = 1 AND [dProcessed] IS NULL) OR "& _ 
				"([dProcessed] = @Original_dProcessed)) AND ((@IsNull_tStatus = 1 AND [tStatus] I"& _ 
				"S NULL) OR ([tStatus] = @Original_tStatus)) AND ((@IsNull_tLogUser = 1 AND [tLogU"& _ 
				"ser] IS NULL) OR ([tLogUser] = @Original_tLogUser)) AND ((@IsNull_tLogDate = 1 A"& _ 
				"ND [tLogDate] IS NULL) OR ([tLogDate] = @Original_tLogDate)) AND ((@IsNull_tFile"& _ 
				"Name = 1 AND [tFileName] IS NULL) OR ([tFileName] = @Original_tFileName)))"
			Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tBatchType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchType", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tBatchType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tBatchUse", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchUse", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tBatchUse", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchUse", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nBatchYear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nBatchYear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nBatchYear", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nBatchYear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nBatchNo", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nBatchNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tBatchNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tBatchNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tStartClaim", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStartClaim", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tStartClaim", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStartClaim", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tEndClaim", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tEndClaim", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tEndClaim", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tEndClaim", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dBatchRegistered", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dBatchRegistered", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dBatchRegistered", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dBatchRegistered", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dBatchReceive", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dBatchReceive", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dBatchReceive", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dBatchReceive", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dProcessed", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dProcessed", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dProcessed", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dProcessed", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStatus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tStatus", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tLogUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLogUser", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tLogUser", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLogUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tLogDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLogDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tLogDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLogDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tFileName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tFileName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tFileName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tFileName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.InsertCommand.Connection = Me.Connection
			Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[tblBatchSummary] ([tBatchType], [tBatchUse], [nBatchYear], [nB"& _ 
				"atchNo], [tBatchNo], [tStartClaim], [tEndClaim], [dBatchRegistered], [dBatchRece"& _ 
				"ive], [dProcessed], [tStatus], [tLogUser], [tLogDate], [tFileName]) VALUES (@tBa"& _ 
				"tchType, @tBatchUse, @nBatchYear, @nBatchNo, @tBatchNo, @tStartClaim, @tEndClaim"& _ 
				", @dBatchRegistered, @dBatchReceive, @dProcessed, @tStatus, @tLogUser, @tLogDate"& _ 
				", @tFileName);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, tBatchType, tBatchUse, nBatchYear, nBatch"& _ 
				"No, tBatchNo, tStartClaim, tEndClaim, dBatchRegistered, dBatchReceive, dProcessed"& _ 
				", tStatus, tLogUser, tLogDate, tFileName FROM tblBatchSummary WHERE (id = SCOPE_"& _ 
				"IDENTITY())"
			Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBatchType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBatchUse", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchUse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nBatchYear", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nBatchYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nBatchNo", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nBatchNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBatchNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tStartClaim", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStartClaim", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tEndClaim", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tEndClaim", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dBatchRegistered", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dBatchRegistered", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dBatchReceive", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dBatchReceive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dProcessed", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dProcessed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tStatus", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tLogUser", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLogUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tLogDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLogDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tFileName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tFileName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.UpdateCommand.Connection = Me.Connection
			Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[tblBatchSummary] SET [tBatchType] = @tBatchType, [tBatchUse] = @tBa"& _ 
				"tchUse, [nBatchYear] = @nBatchYear, [nBatchNo] = @nBatchNo, [tBatchNo] = @tBatchN"& _ 
				"o, [tStartClaim] = @tStartClaim, [tEndClaim] = @tEndClaim, [dBatchRegistered] = "& _ 
				"@dBatchRegistered, [dBatchReceive] = @dBatchReceive, [dProcessed] = @dProcessed,"& _ 
				" [tStatus] = @tStatus, [tLogUser] = @tLogUser, [tLogDate] = @tLogDate, [tFileNam"& _ 
				"e] = @tFileName WHERE (([id] = @Original_id) AND ((@IsNull_tBatchType = 1 AND [t"& _ 
				"BatchType] IS NULL) OR ([tBatchType] = @Original_tBatchType)) AND ((@IsNull_tBat"& _ 
				"chUse = 1 AND [tBatchUse] IS NULL) OR ([tBatchUse] = @Original_tBatchUse)) AND ("& _ 
				"(@IsNull_nBatchYear = 1 AND [nBatchYear] IS NULL) OR ([nBatchYear] = @Original_n"& _ 
				"BatchYear)) AND ([nBatchNo] = @Original_nBatchNo) AND ((@IsNull_tBatchNo = 1 AND"& _ 
				" [tBatchNo] IS NULL) OR ([tBatchNo] = @Original_tBatchNo)) AND ((@IsNull_tStartC"& _ 
				"laim = 1 AND [tStartClaim] IS NULL) OR ([tStartClaim] = @Original_tStartClaim)) "& _ 
				"AND ((@IsNull_tEndClaim = 1 AND [tEndClaim] IS NULL) OR ([tEndClaim] = @Original_"& _ 
				"tEndClaim)) AND ((@IsNull_dBatchRegistered = 1 AND [dBatchRegistered] IS NULL) O"& _ 
				"R ([dBatchRegistered] = @Original_dBatchRegistered)) AND ((@IsNull_dBatchReceive"& _ 
				" = 1 AND [dBatchReceive] IS NULL) OR ([dBatchReceive] = @Original_dBatchReceive)"& _ 
				") AND ((@IsNull_dProcessed = 1 AND [dProcessed] IS NULL) OR ([dProcessed] = @Ori"& _ 
				"ginal_dProcessed)) AND ((@IsNull_tStatus = 1 AND [tStatus] IS NULL) OR ([tStatus"& _ 
				"] = @Original_tStatus)) AND ((@IsNull_tLogUser = 1 AND [tLogUser] IS NULL) OR (["& _ 
				"tLogUser] = @Original_tLogUser)) AND ((@IsNull_tLogDate = 1 AND [tLogDate] IS NU"& _ 
				"LL) OR ([tLogDate] = @Original_tLogDate)) AND ((@IsNull_tFileName = 1 AND [tFile"& _ 
				"Name] IS NULL) OR ([tFileName] = @Original_tFileName)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _ 
				"CT id, tBatchType, tBatchUse, nBatchYear, nBatchNo, tBatchNo, tStartClaim, tEndC"& _ 
				"laim, dBatchRegistered, dBatchReceive, dProcessed, tStatus, tLogUser, tLogDate, "& _ 
				"tFileName FROM tblBatchSummary WHERE (id = @id)"
			Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBatchType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBatchUse", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchUse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nBatchYear", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nBatchYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nBatchNo", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nBatchNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBatchNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tStartClaim", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStartClaim", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tEndClaim", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tEndClaim", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dBatchRegistered", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dBatchRegistered", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dBatchReceive", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dBatchReceive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dProcessed", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dProcessed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tStatus", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tLogUser", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLogUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tLogDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLogDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tFileName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tFileName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tBatchType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchType", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tBatchType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tBatchUse", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchUse", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tBatchUse", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchUse", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nBatchYear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nBatchYear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nBatchYear", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nBatchYear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nBatchNo", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nBatchNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tBatchNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tBatchNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tStartClaim", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStartClaim", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tStartClaim", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStartClaim", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tEndClaim", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tEndClaim", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tEndClaim", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tEndClaim", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dBatchRegistered", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dBatchRegistered", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dBatchRegistered", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dBatchRegistered", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dBatchReceive", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dBatchReceive", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dBatchReceive", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dBatchReceive", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dProcessed", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dProcessed", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dProcessed", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dProcessed", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStatus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tStatus", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tLogUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLogUser", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tLogUser", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLogUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tLogDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLogDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tLogDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLogDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tFileName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tFileName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tFileName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tFileName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitConnection()
			Me._connection = New Global.System.Data.SqlClient.SqlConnection()
			Me._connection.ConnectionString = My.MySettings.Default.conRENVATRO
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitCommandCollection()
			Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(5) {}
			Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
			Me._commandCollection(0).Connection = Me.Connection
			Me._commandCollection(0).CommandText = "SELECT id, tBatchType, tBatchUse, nBatchYear, nBatchNo, tBatchNo, tStartClaim, tE"& _ 
				"ndClaim, dBatchRegistered, dBatchReceive, dProcessed, tStatus, tLogUser, tLogDat"& _ 
				"e, tFileName FROM dbo.tblBatchSummary"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
			Me._commandCollection(1).Connection = Me.Connection
			Me._commandCollection(1).CommandText = "SELECT id, tBatchType, tBatchUse, nBatchYear, nBatchNo, tBatchNo, tStartClaim, tE"& _ 
				"ndClaim, dBatchRegistered, dBatchReceive, dProcessed, tStatus, tLogUser, tLogDat"& _ 
				"e, tFileName FROM dbo.tblBatchSummary Where tBatchUse = 'A' or tBatchUse = 'O'"
			Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
			Me._commandCollection(2).Connection = Me.Connection
			Me._commandCollection(2).CommandText = "SELECT Max(nBatchNo) as MaxBatchNo FROM tblBatchSummary Where tBatchUse = 'C'"
			Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
			Me._commandCollection(3).Connection = Me.Connection
			Me._commandCollection(3).CommandText = "SELECT Max(nBatchNo) as MaxBatchNo FROM tblBatchSummary Where tBatchUse = 'A' AND"& _ 
				" tBatchType = 'Man'"
			Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
			Me._commandCollection(4).Connection = Me.Connection
			Me._commandCollection(4).CommandText = "SELECT Max(id) as MaxId FROM tblBatchSummary"
			Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
			Me._commandCollection(5).Connection = Me.Connection
			Me._commandCollection(5).CommandText = "UPDATE tblBatchSummary"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET      tStartClaim = @tStartClaim, tEndClaim = @tEndClaim, "& _ 
				"dBatchRegistered = @dBatchRegistered, dBatchReceive = @dBatchReceive, nBatchNo ="& _ 
				" @nBatchNo, dProcessed = @dProcessed, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            tBatchType = @tBatchType, tS"& _ 
				"tatus = @tStatus, tLogUser = @tLogUser, tLogDate = @tLogDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (id = @id); "& _ 
				" "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, tStartClaim, tEndClaim, dBatchRegistered, dBatchReceive, nBa"& _ 
				"tchNo, dProcessed, tBatchType, tStatus, tLogUser, tLogDate FROM tblBatchSummary "& _ 
				"WHERE (id = @id)"
			Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tStartClaim", Global.System.Data.SqlDbType.NVarChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "tStartClaim", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tEndClaim", Global.System.Data.SqlDbType.NVarChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "tEndClaim", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dBatchRegistered", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "dBatchRegistered", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dBatchReceive", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "dBatchReceive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nBatchNo", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "nBatchNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dProcessed", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "dProcessed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBatchType", Global.System.Data.SqlDbType.NVarChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tStatus", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "tStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tLogUser", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "tLogUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tLogDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "tLogDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As dsBatch1.tblBatchSummaryDataTable) As Integer
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			If (Me.ClearBeforeFill = true) Then
				dataTable.Clear
			End If
			Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
			Return returnValue
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
		Public Overloads Overridable Function GetData() As dsBatch1.tblBatchSummaryDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As dsBatch1.tblBatchSummaryDataTable = New dsBatch1.tblBatchSummaryDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
		Public Overloads Overridable Function FillByType(ByVal dataTable As dsBatch1.tblBatchSummaryDataTable) As Integer
			Me.Adapter.SelectCommand = Me.CommandCollection(1)
			If (Me.ClearBeforeFill = true) Then
				dataTable.Clear
			End If
			Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
			Return returnValue
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
		Public Overloads Overridable Function GetDataBy4() As dsBatch1.tblBatchSummaryDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(1)
			Dim dataTable As dsBatch1.tblBatchSummaryDataTable = New dsBatch1.tblBatchSummaryDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataTable As dsBatch1.tblBatchSummaryDataTable) As Integer
			Return Me.Adapter.Update(dataTable)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataSet As dsBatch1) As Integer
			Return Me.Adapter.Update(dataSet, "tblBatchSummary")
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(dataRows)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
		Public Overloads Overridable Function Delete(ByVal Original_id As Long, ByVal Original_tBatchType As String, ByVal Original_tBatchUse As String, ByVal Original_nBatchYear As Global.System.Nullable(Of Long), ByVal Original_nBatchNo As Long, ByVal Original_tBatchNo As String, ByVal Original_tStartClaim As String, ByVal Original_tEndClaim As String, ByVal Original_dBatchRegistered As Global.System.Nullable(Of Date), ByVal Original_dBatchReceive As Global.System.Nullable(Of Date), ByVal Original_dProcessed As Global.System.Nullable(Of Date), ByVal Original_tStatus As String, ByVal Original_tLogUser As String, ByVal Original_tLogDate As Global.System.Nullable(Of Date), ByVal Original_tFileName As String) As Integer
			Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id,Long)
			If (Original_tBatchType Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_tBatchType,String)
			End If
			If (Original_tBatchUse Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_tBatchUse,String)
			End If
			If (Original_nBatchYear.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_nBatchYear.Value,Long)
			Else
				Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
			End If
			Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_nBatchNo,Long)
			If (Original_tBatchNo Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_tBatchNo,String)
			End If
			If (Original_tStartClaim Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_tStartClaim,String)
			End If
			If (Original_tEndClaim Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_tEndClaim,String)
			End If
			If (Original_dBatchRegistered.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_dBatchRegistered.Value,Date)
			Else
				Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
			End If
			If (Original_dBatchReceive.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_dBatchReceive.Value,Date)
			Else
				Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
			End If
			If (Original_dProcessed.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_dProcessed.Value,Date)
			Else
				Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
			End If
			If (Original_tStatus Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_tStatus,String)
			End If
			If (Original_tLogUser Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_tLogUser,String)
			End If
			If (Original_tLogDate.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_tLogDate.Value,Date)
			Else
				Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
			End If
			If (Original_tFileName Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(27).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_tFileName,String)
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
			If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.DeleteCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.DeleteCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
		Public Overloads Overridable Function Insert(ByVal tBatchType As String, ByVal tBatchUse As String, ByVal nBatchYear As Global.System.Nullable(Of Long), ByVal nBatchNo As Long, ByVal tBatchNo As String, ByVal tStartClaim As String, ByVal tEndClaim As String, ByVal dBatchRegistered As Global.System.Nullable(Of Date), ByVal dBatchReceive As Global.System.Nullable(Of Date), ByVal dProcessed As Global.System.Nullable(Of Date), ByVal tStatus As String, ByVal tLogUser As String, ByVal tLogDate As Global.System.Nullable(Of Date), ByVal tFileName As String) As Integer
			If (tBatchType Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(0).Value = CType(tBatchType,String)
			End If
			If (tBatchUse Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(1).Value = CType(tBatchUse,String)
			End If
			If (nBatchYear.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(2).Value = CType(nBatchYear.Value,Long)
			Else
				Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
			End If
			Me.Adapter.InsertCommand.Parameters(3).Value = CType(nBatchNo,Long)
			If (tBatchNo Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(4).Value = CType(tBatchNo,String)
			End If
			If (tStartClaim Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(5).Value = CType(tStartClaim,String)
			End If
			If (tEndClaim Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(6).Value = CType(tEndClaim,String)
			End If
			If (dBatchRegistered.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(7).Value = CType(dBatchRegistered.Value,Date)
			Else
				Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
			End If
			If (dBatchReceive.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(8).Value = CType(dBatchReceive.Value,Date)
			Else
				Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
			End If
			If (dProcessed.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(9).Value = CType(dProcessed.Value,Date)
			Else
				Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
			End If
			If (tStatus Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(10).Value = CType(tStatus,String)
			End If
			If (tLogUser Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(11).Value = CType(tLogUser,String)
			End If
			If (tLogDate.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(12).Value = CType(tLogDate.Value,Date)
			Else
				Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
			End If
			If (tFileName Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(13).Value = CType(tFileName,String)
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
			If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.InsertCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.InsertCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
		Public Overloads Overridable Function Update(ByVal tBatchType As String, ByVal tBatchUse As String, ByVal nBatchYear As Global.System.Nullable(Of Long), ByVal nBatchNo As Long, ByVal tBatchNo As String, ByVal tStartClaim As String, ByVal tEndClaim As String, ByVal dBatchRegistered As Global.System.Nullable(Of Date), ByVal dBatchReceive As Global.System.Nullable(Of Date), ByVal dProcessed As Global.System.Nullable(Of Date), ByVal tStatus As String, ByVal tLogUser As String, ByVal tLogDate As Global.System.Nullable(Of Date), ByVal tFileName As String, ByVal Original_id As Long, ByVal Original_tBatchType As String, ByVal Original_tBatchUse As String, ByVal Original_nBatchYear As Global.System.Nullable(Of Long), ByVal Original_nBatchNo As Long, ByVal Original_tBatchNo As String, ByVal Original_tStartClaim As String, ByVal Original_tEndClaim As String, ByVal Original_dBatchRegistered As Global.System.Nullable(Of Date), ByVal Original_dBatchReceive As Global.System.Nullable(Of Date), ByVal Original_dProcessed As Global.System.Nullable(Of Date), ByVal Original_tStatus As String, ByVal Original_tLogUser As String, ByVal Original_tLogDate As Global.System.Nullable(Of Date), ByVal Original_tFileName As String, ByVal id As Long) As Integer
			If (tBatchType Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(0).Value = CType(tBatchType,String)
			End If
			If (tBatchUse Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(1).Value = CType(tBatchUse,String)
			End If
			If (nBatchYear.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(2).Value = CType(nBatchYear.Value,Long)
			Else
				Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
			End If
			Me.Adapter.UpdateCommand.Parameters(3).Value = CType(nBatchNo,Long)
			If (tBatchNo Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(4).Value = CType(tBatchNo,String)
			End If
			If (tStartClaim Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(5).Value = CType(tStartClaim,String)
			End If
			If (tEndClaim Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(6).Value = CType(tEndClaim,String)
			End If
			If (dBatchRegistered.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(7).Value = CType(dBatchRegistered.Value,Date)
			Else
				Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
			End If
			If (dBatchReceive.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(8).Value = CType(dBatchReceive.Value,Date)
			Else
				Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
			End If
			If (dProcessed.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(9).Value = CType(dProcessed.Value,Date)
			Else
				Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
			End If
			If (tStatus Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(10).Value = CType(tStatus,String)
			End If
			If (tLogUser Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(11).Value = CType(tLogUser,String)
			End If
			If (tLogDate.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(12).Value = CType(tLogDate.Value,Date)
			Else
				Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
			End If
			If (tFileName Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(13).Value = CType(tFileName,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_id,Long)
			If (Original_tBatchType Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_tBatchType,String)
			End If
			If (Original_tBatchUse Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_tBatchUse,String)
			End If
			If (Original_nBatchYear.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_nBatchYear.Value,Long)
			Else
				Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
			End If
			Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_nBatchNo,Long)
			If (Original_tBatchNo Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_tBatchNo,String)
			End If
			If (Original_tStartClaim Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_tStartClaim,String)
			End If
			If (Original_tEndClaim Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_tEndClaim,String)
			End If
			If (Original_dBatchRegistered.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_dBatchRegistered.Value,Date)
			Else
				Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
			End If
			If (Original_dBatchReceive.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_dBatchReceive.Value,Date)
			Else
				Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
			End If
			If (Original_dProcessed.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_dProcessed.Value,Date)
			Else
				Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
			End If
			If (Original_tStatus Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_tStatus,String)
			End If
			If (Original_tLogUser Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_tLogUser,String)
			End If
			If (Original_tLogDate.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(38).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_tLogDate.Value,Date)
			Else
				Me.Adapter.UpdateCommand.Parameters(38).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
			End If
			If (Original_tFileName Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_tFileName,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(42).Value = CType(id,Long)
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
			If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.UpdateCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.UpdateCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
		Public Overloads Overridable Function Update(ByVal tBatchType As String, ByVal tBatchUse As String, ByVal nBatchYear As Global.System.Nullable(Of Long), ByVal nBatchNo As Long, ByVal tBatchNo As String, ByVal tStartClaim As String, ByVal tEndClaim As String, ByVal dBatchRegistered As Global.System.Nullable(Of Date), ByVal dBatchReceive As Global.System.Nullable(Of Date), ByVal dProcessed As Global.System.Nullable(Of Date), ByVal tStatus As String, ByVal tLogUser As String, ByVal tLogDate As Global.System.Nullable(Of Date), ByVal tFileName As String, ByVal Original_id As Long, ByVal Original_tBatchType As String, ByVal Original_tBatchUse As String, ByVal Original_nBatchYear As Global.System.Nullable(Of Long), ByVal Original_nBatchNo As Long, ByVal Original_tBatchNo As String, ByVal Original_tStartClaim As String, ByVal Original_tEndClaim As String, ByVal Original_dBatchRegistered As Global.System.Nullable(Of Date), ByVal Original_dBatchReceive As Global.System.Nullable(Of Date), ByVal Original_dProcessed As Global.System.Nullable(Of Date), ByVal Original_tStatus As String, ByVal Original_tLogUser As String, ByVal Original_tLogDate As Global.System.Nullable(Of Date), ByVal Original_tFileName As String) As Integer
			Return Me.Update(tBatchType, tBatchUse, nBatchYear, nBatchNo, tBatchNo, tStartClaim, tEndClaim, dBatchRegistered, dBatchReceive, dProcessed, tStatus, tLogUser, tLogDate, tFileName, Original_id, Original_tBatchType, Original_tBatchUse, Original_nBatchYear, Original_nBatchNo, Original_tBatchNo, Original_tStartClaim, Original_tEndClaim, Original_dBatchRegistered, Original_dBatchReceive, Original_dProcessed, Original_tStatus, Original_tLogUser, Original_tLogDate, Original_tFileName, Original_id)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function GetMaxBatchNo() As Global.System.Nullable(Of Long)
			Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
			Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
			If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				command.Connection.Open
			End If
			Dim returnValue As Object
			Try 
				returnValue = command.ExecuteScalar
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					command.Connection.Close
				End If
			End Try
			If ((returnValue Is Nothing)  _
						OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
				Return New Global.System.Nullable(Of Long)()
			Else
				Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
			End If
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function GetMaxBatchNo_Auth() As Global.System.Nullable(Of Long)
			Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
			Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
			If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				command.Connection.Open
			End If
			Dim returnValue As Object
			Try 
				returnValue = command.ExecuteScalar
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					command.Connection.Close
				End If
			End Try
			If ((returnValue Is Nothing)  _
						OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
				Return New Global.System.Nullable(Of Long)()
			Else
				Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
			End If
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function GetMaxID() As Global.System.Nullable(Of Long)
			Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
			Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
			If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				command.Connection.Open
			End If
			Dim returnValue As Object
			Try 
				returnValue = command.ExecuteScalar
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					command.Connection.Close
				End If
			End Try
			If ((returnValue Is Nothing)  _
						OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
				Return New Global.System.Nullable(Of Long)()
			Else
				Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
			End If
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
		Public Overloads Overridable Function UpdateById(ByVal tStartClaim As String, ByVal tEndClaim As String, ByVal dBatchRegistered As Global.System.Nullable(Of Date), ByVal dBatchReceive As Global.System.Nullable(Of Date), ByVal nBatchNo As Long, ByVal dProcessed As Global.System.Nullable(Of Date), ByVal tBatchType As String, ByVal tStatus As String, ByVal tLogUser As String, ByVal tLogDate As Global.System.Nullable(Of Date), ByVal id As Long) As Integer
			Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
			If (tStartClaim Is Nothing) Then
				command.Parameters(0).Value = Global.System.DBNull.Value
			Else
				command.Parameters(0).Value = CType(tStartClaim,String)
			End If
			If (tEndClaim Is Nothing) Then
				command.Parameters(1).Value = Global.System.DBNull.Value
			Else
				command.Parameters(1).Value = CType(tEndClaim,String)
			End If
			If (dBatchRegistered.HasValue = true) Then
				command.Parameters(2).Value = CType(dBatchRegistered.Value,Date)
			Else
				command.Parameters(2).Value = Global.System.DBNull.Value
			End If
			If (dBatchReceive.HasValue = true) Then
				command.Parameters(3).Value = CType(dBatchReceive.Value,Date)
			Else
				command.Parameters(3).Value = Global.System.DBNull.Value
			End If
			command.Parameters(4).Value = CType(nBatchNo,Long)
			If (dProcessed.HasValue = true) Then
				command.Parameters(5).Value = CType(dProcessed.Value,Date)
			Else
				command.Parameters(5).Value = Global.System.DBNull.Value
			End If
			If (tBatchType Is Nothing) Then
				command.Parameters(6).Value = Global.System.DBNull.Value
			Else
				command.Parameters(6).Value = CType(tBatchType,String)
			End If
			If (tStatus Is Nothing) Then
				command.Parameters(7).Value = Global.System.DBNull.Value
			Else
				command.Parameters(7).Value = CType(tStatus,String)
			End If
			If (tLogUser Is Nothing) Then
				command.Parameters(8).Value = Global.System.DBNull.Value
			Else
				command.Parameters(8).Value = CType(tLogUser,String)
			End If
			If (tLogDate.HasValue = true) Then
				command.Parameters(9).Value = CType(tLogDate.Value,Date)
			Else
				command.Parameters(9).Value = Global.System.DBNull.Value
			End If
			command.Parameters(10).Value = CType(id,Long)
			Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
			If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				command.Connection.Open
			End If
			Dim returnValue As Integer
			Try 
				returnValue = command.ExecuteNonQuery
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					command.Connection.Close
				End If
			End Try
			Return returnValue
		End Function
	End Class
	
End Namespace
