' Moves rows of the tblBatchDetails table between a SQL Server database and the typed
' dsBatch.tblBatchDetailsDataTable through one SqlDataAdapter. The adapter, the connection and the
' single SELECT command are each built on first use. They all read Connection, so every command
' shares one connection. Fill and GetData install the SELECT and read the whole table. Writes go
' either through the Update overloads that hand changed rows to the adapter, or through Delete,
' Insert and the field-by-field Update, which set parameters by position and run one command
' directly.
Namespace dsBatchTableAdapters
    
    '''<summary>
    'Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblBatchDetailsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Holds the table mapping and the insert, update and delete commands. It stays Nothing
        ''' until the Adapter property first builds it through InitAdapter. It is declared
        ''' WithEvents so handlers for its events can be attached with Handles clauses.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Shared by every command this class builds. InitConnection creates it unopened on the
        ''' first read of Connection, or the Connection setter replaces it.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds the read queries. Index 0 is the only entry and is the whole-table SELECT that
        ''' Fill and GetData use. It is built on the first read of CommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading, so the table ends up with only
        ''' what the query returned. When False, fetched rows are added to the rows already there.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Clearing is the default, so calling Fill twice on the same table leaves only the
            ' rows of the latest query. Nothing else is created here: adapter, connection and
            ' commands wait for first use.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Every member that needs the adapter goes through this property. Its first read runs
        ''' InitAdapter, which in turn reads Connection and may create the connection as well.
        ''' </summary>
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
        
        ''' <summary>
        ''' Reading creates the connection on demand. Setting it stores the new connection and
        ''' points the insert, delete and update commands and every entry of CommandCollection at
        ''' it, so all commands keep sharing one connection.
        ''' </summary>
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
                ' Stored before the adapter is touched. If the adapter does not exist yet, the
                ' Adapter read below runs InitAdapter, which reads Connection and so already picks
                ' up this value.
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
                ' The select command used by Fill and GetData is the same object as
                ' CommandCollection(0), so this loop moves it too. If the commands do not exist
                ' yet, reading CommandCollection creates them, and they pick up the new connection
                ' while being created.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the read-query array, building it on first access. It is Protected, so derived
        ''' classes can reach the commands.
        ''' </summary>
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
        
        ''' <summary>
        ''' Only Fill checks this flag. GetData always loads into a new, empty table, so the flag
        ''' has no effect there.
        ''' </summary>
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
        
        ''' <summary>
        ''' Builds the adapter with its mapping and the three write commands. Delete, Insert and the
        ''' field-by-field Update set parameter values by index. Adding, removing or reordering a
        ''' parameter here therefore shifts the positions those methods write to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' An adapter names the first result set it fetches Table. This mapping routes that set
            ' into the dataset table tblBatchDetails, with each column mapped to the same name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblBatchDetails"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("FK_tblBatchSummary", "FK_tblBatchSummary")
            tableMapping.ColumnMappings.Add("tBatchNo", "tBatchNo")
            tableMapping.ColumnMappings.Add("tClaimNo", "tClaimNo")
            tableMapping.ColumnMappings.Add("tMemberNo", "tMemberNo")
            tableMapping.ColumnMappings.Add("nDepID", "nDepID")
            tableMapping.ColumnMappings.Add("nPracNo", "nPracNo")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Each command gets Me.Connection, which creates the connection if this is the first
            ' use, so the write commands share it with the read query.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' The WHERE clause checks every column's original value, so the delete succeeds only
            ' if the stored row is unchanged since it was read; otherwise zero rows are affected.
            ' Each nullable column uses a pair of parameters. With @IsNull_tBatchNo = 1 and
            ' @Original_tBatchNo NULL, the IS NULL branch matches a NULL column and the equality
            ' cannot be true. With 0 and 'B7', only a row holding 'B7' matches. id and
            ' FK_tblBatchSummary are compared directly.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblBatchDetails] WHERE (([id] = @Original_id) AND ([FK_tblBatchSumm"& _ 
                "ary] = @Original_FK_tblBatchSummary) AND ((@IsNull_tBatchNo = 1 AND [tBatchNo] I"& _ 
                "S NULL) OR ([tBatchNo] = @Original_tBatchNo)) AND ((@IsNull_tClaimNo = 1 AND [tC"& _ 
                "laimNo] IS NULL) OR ([tClaimNo] = @Original_tClaimNo)) AND ((@IsNull_tMemberNo ="& _ 
                " 1 AND [tMemberNo] IS NULL) OR ([tMemberNo] = @Original_tMemberNo)) AND ((@IsNul"& _ 
                "l_nDepID = 1 AND [nDepID] IS NULL) OR ([nDepID] = @Original_nDepID)) AND ((@IsNu"& _ 
                "ll_nPracNo = 1 AND [nPracNo] IS NULL) OR ([nPracNo] = @Original_nPracNo)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The Original parameters read DataRowVersion.Original. During an adapter Update they
            ' therefore carry the values the row had when loaded, not the edited ones.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FK_tblBatchSummary", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FK_tblBatchSummary", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The True argument makes this a null-mapping parameter. When the adapter fills it
            ' from a row, it gets 1 if the original tBatchNo is null and 0 otherwise, which
            ' selects the IS NULL branch of the WHERE clause. Every IsNull_ parameter below works
            ' the same way.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tBatchNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tBatchNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tClaimNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tClaimNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tClaimNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tClaimNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tMemberNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tMemberNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tMemberNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tMemberNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nDepID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nDepID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nDepID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nDepID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nPracNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPracNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nPracNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPracNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The insert lists every column except id, because the database supplies id. Its six
            ' parameters, at indexes 0 to 5, follow the column order of the INSERT.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The trailing SELECT reads back the just-inserted row by SCOPE_IDENTITY(), the
            ' identity value this INSERT created in the same scope. When the adapter runs this
            ' command for an added DataRow, the database-assigned id flows back into that row.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblBatchDetails] ([FK_tblBatchSummary], [tBatchNo], [tClaimNo], [tM"& _ 
                "emberNo], [nDepID], [nPracNo]) VALUES (@FK_tblBatchSummary, @tBatchNo, @tClaimNo"& _ 
                ", @tMemberNo, @nDepID, @nPracNo);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, FK_tblBatchSummary, tB"& _ 
                "atchNo, tClaimNo, tMemberNo, nDepID, nPracNo FROM tblBatchDetails WHERE (id = SC"& _ 
                "OPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert and update values read DataRowVersion.Current, which holds the row's edited
            ' values.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FK_tblBatchSummary", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FK_tblBatchSummary", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBatchNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tClaimNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tClaimNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tMemberNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tMemberNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nDepID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nDepID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nPracNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPracNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' SET writes every column except id. The WHERE clause is the same original-value check
            ' as in the delete, so a concurrent change makes the update hit zero rows. The SELECT
            ' then re-reads the row by @id so the adapter can refresh the DataRow with what the
            ' database stored.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [tblBatchDetails] SET [FK_tblBatchSummary] = @FK_tblBatchSummary, [tBatch"& _ 
                "No] = @tBatchNo, [tClaimNo] = @tClaimNo, [tMemberNo] = @tMemberNo, [nDepID] = @n"& _ 
                "DepID, [nPracNo] = @nPracNo WHERE (([id] = @Original_id) AND ([FK_tblBatchSummary"& _ 
                "] = @Original_FK_tblBatchSummary) AND ((@IsNull_tBatchNo = 1 AND [tBatchNo] IS N"& _ 
                "ULL) OR ([tBatchNo] = @Original_tBatchNo)) AND ((@IsNull_tClaimNo = 1 AND [tClai"& _ 
                "mNo] IS NULL) OR ([tClaimNo] = @Original_tClaimNo)) AND ((@IsNull_tMemberNo = 1 "& _ 
                "AND [tMemberNo] IS NULL) OR ([tMemberNo] = @Original_tMemberNo)) AND ((@IsNull_n"& _ 
                "DepID = 1 AND [nDepID] IS NULL) OR ([nDepID] = @Original_nDepID)) AND ((@IsNull_"& _ 
                "nPracNo = 1 AND [nPracNo] IS NULL) OR ([nPracNo] = @Original_nPracNo)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _ 
                "CT id, FK_tblBatchSummary, tBatchNo, tClaimNo, tMemberNo, nDepID, nPracNo FROM tb"& _ 
                "lBatchDetails WHERE (id = @id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FK_tblBatchSummary", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FK_tblBatchSummary", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBatchNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tClaimNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tClaimNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tMemberNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tMemberNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nDepID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nDepID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nPracNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPracNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Indexes 6 to 17 repeat the delete command's original-value parameters in the same
            ' order, so index n here is index n − 6 in DeleteCommand.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FK_tblBatchSummary", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FK_tblBatchSummary", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tBatchNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tBatchNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tClaimNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tClaimNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tClaimNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tClaimNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tMemberNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tMemberNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tMemberNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tMemberNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nDepID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nDepID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nDepID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nDepID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nPracNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPracNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nPracNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPracNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @id, at index 18, feeds only the trailing SELECT and takes the row's current id.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Creates the connection without opening it. Fill and the direct Delete, Insert and Update
        ''' methods open and close it as needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string comes from the conRENVATRO application setting.
            Me._connection.ConnectionString = Global.RenvaTro.My.MySettings.Default.conRENVATRO
        End Sub
        
        ''' <summary>
        ''' Builds the single read query: all seven columns of tblBatchDetails with no WHERE clause,
        ''' so Fill and GetData load the entire table. It reads Connection, so it shares the
        ''' connection the write commands use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' New SqlCommand(0) {} declares an array with upper bound 0, which holds one element.
            ' Adding another query means raising that bound and filling the new slot.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, FK_tblBatchSummary, tBatchNo, tClaimNo, tMemberNo, nDepID, nPracNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM "& _ 
                "  tblBatchDetails"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads the whole table into the caller's table and returns the number of rows the adapter
        ''' added or refreshed. The adapter is built without a select command, so the SELECT is
        ''' installed on every call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsBatch.tblBatchDetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill False, existing rows stay. If the table has a primary key, a
            ' fetched row with a matching key refreshes the existing row instead of adding a
            ' second one.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens the connection if it is closed and closes it again afterwards. An
            ' already open connection is left open.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs the same query as Fill, but into a new table that it returns. The row count from
        ''' the adapter's Fill is discarded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsBatch.tblBatchDetailsDataTable
            ' The select command is set on every call so that it is always CommandCollection(0),
            ' even after Connection was replaced.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsBatch.tblBatchDetailsDataTable = New dsBatch.tblBatchDetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Sends every added, modified and deleted row of the table through the adapter's insert,
        ''' update and delete commands. It returns the number of rows written. By default, a
        ''' modified or deleted row whose command affects zero rows, because the stored row changed
        ''' since it was read, raises a DBConcurrencyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsBatch.tblBatchDetailsDataTable) As Integer
            ' Rows are processed by their RowState. Unchanged rows produce no command, and an
            ' inserted or updated row is refreshed from the SELECT that follows its statement.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Same as the table overload, but for the dataset's tblBatchDetails table; other tables in
        ''' the dataset are not written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsBatch) As Integer
            Return Me.Adapter.Update(dataSet, "tblBatchDetails")
        End Function
        
        ''' <summary>
        ''' Wraps the single row in a one-element array and uses the adapter's array overload. A row
        ''' in Unchanged state produces no command and returns 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Writes only the given rows, each according to its own RowState. An empty array writes
        ''' nothing and returns 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes the row matched by all its original values and returns the affected row count.
        ''' The count is 1 when the stored row still matches and 0 when it was changed or removed
        ''' since it was read. Unlike the adapter-based Update, this runs DeleteCommand directly and
        ''' sets its parameters by index.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_id As Long, ByVal Original_FK_tblBatchSummary As Long, ByVal Original_tBatchNo As String, ByVal Original_tClaimNo As String, ByVal Original_tMemberNo As String, ByVal Original_nDepID As Global.System.Nullable(Of Long), ByVal Original_nPracNo As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id,Long)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_FK_tblBatchSummary,Long)
            ' A string argument of Nothing sets the IsNull flag to 1 and the value to DBNull, so
            ' only a NULL column matches. Any other string sets the flag to 0 and is compared for
            ' equality.
            If (Original_tBatchNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_tBatchNo,String)
            End If
            If (Original_tClaimNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_tClaimNo,String)
            End If
            If (Original_tMemberNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_tMemberNo,String)
            End If
            ' The nullable Long is tested the other way round from the strings. A present value
            ' gives flag 0 and the value; an empty Nullable gives flag 1 and DBNull. Example:
            ' Original_nDepID = 42 sets parameters 8 and 9 to 0 and 42.
            If (Original_nDepID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_nDepID.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Original_nPracNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_nPracNo,String)
            End If
            ' Records the entry state so that the Finally block can restore it. A connection that
            ' was already open on entry stays open afterwards.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flags enum, so the test masks out the Open bit instead of
            ' comparing for equality.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' Returns the rows affected by the DELETE. Returning inside Try still runs the
                ' Finally block before the method exits.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closes only when this method opened the connection. It runs even if
                ' ExecuteNonQuery throws, so a failed command does not leave a connection opened
                ' here behind.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Inserts one row from the given values and returns the rows-affected count, which is 1 on
        ''' success. The read-back SELECT in InsertCommand still runs, but ExecuteNonQuery discards
        ''' its result, so the new id does not reach the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal FK_tblBatchSummary As Long, ByVal tBatchNo As String, ByVal tClaimNo As String, ByVal tMemberNo As String, ByVal nDepID As Global.System.Nullable(Of Long), ByVal nPracNo As String) As Integer
            ' FK_tblBatchSummary is a non-nullable Long and is always sent as given. Each string
            ' argument that is Nothing, and an empty nDepID, are sent as DBNull, and the database
            ' decides whether NULL is accepted.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(FK_tblBatchSummary,Long)
            If (tBatchNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(tBatchNo,String)
            End If
            If (tClaimNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(tClaimNo,String)
            End If
            If (tMemberNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(tMemberNo,String)
            End If
            If (nDepID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(nDepID.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (nPracNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(nPracNo,String)
            End If
            ' Connection handling matches Delete: the connection is opened only if not open, and
            ' closed in Finally only if it was closed on entry.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' The count reflects the rows affected by the INSERT; the rows of the following
                ' SELECT are not counted.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Sets the row whose stored values equal the Original_ arguments to the new values and
        ''' returns the rows affected. A result of 0 means the row was changed or deleted since it
        ''' was read. id is used only by the read-back SELECT, whose result ExecuteNonQuery
        ''' discards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal FK_tblBatchSummary As Long, ByVal tBatchNo As String, ByVal tClaimNo As String, ByVal tMemberNo As String, ByVal nDepID As Global.System.Nullable(Of Long), ByVal nPracNo As String, ByVal Original_id As Long, ByVal Original_FK_tblBatchSummary As Long, ByVal Original_tBatchNo As String, ByVal Original_tClaimNo As String, ByVal Original_tMemberNo As String, ByVal Original_nDepID As Global.System.Nullable(Of Long), ByVal Original_nPracNo As String, ByVal id As Long) As Integer
            ' Indexes 0 to 5 take the new values. A string of Nothing or an empty nDepID becomes
            ' DBNull, so that column is set to NULL.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(FK_tblBatchSummary,Long)
            If (tBatchNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(tBatchNo,String)
            End If
            If (tClaimNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(tClaimNo,String)
            End If
            If (tMemberNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(tMemberNo,String)
            End If
            If (nDepID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(nDepID.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (nPracNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(nPracNo,String)
            End If
            ' From here on, the original-value pairs follow the same scheme as Delete, shifted by
            ' 6 indexes. Example: Original_tClaimNo = Nothing sets parameters 10 and 11 to 1 and
            ' DBNull, so the WHERE clause requires tClaimNo to be NULL in the stored row.
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_id,Long)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_FK_tblBatchSummary,Long)
            If (Original_tBatchNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_tBatchNo,String)
            End If
            If (Original_tClaimNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_tClaimNo,String)
            End If
            If (Original_tMemberNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_tMemberNo,String)
            End If
            If (Original_nDepID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_nDepID.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_nPracNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_nPracNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(id,Long)
            ' The connection is opened and closed the same way as in Delete and Insert: opened
            ' only if not already open, and closed afterwards only if this method opened it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' The count reflects the rows matched by the UPDATE: 1 when the stored row still
                ' equals all originals, 0 otherwise.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Shorter overload for callers without a separate id. It forwards Original_id as the id
        ''' for the read-back SELECT, which fits because the UPDATE never sets id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal FK_tblBatchSummary As Long, ByVal tBatchNo As String, ByVal tClaimNo As String, ByVal tMemberNo As String, ByVal nDepID As Global.System.Nullable(Of Long), ByVal nPracNo As String, ByVal Original_id As Long, ByVal Original_FK_tblBatchSummary As Long, ByVal Original_tBatchNo As String, ByVal Original_tClaimNo As String, ByVal Original_tMemberNo As String, ByVal Original_nDepID As Global.System.Nullable(Of Long), ByVal Original_nPracNo As String) As Integer
            Return Me.Update(FK_tblBatchSummary, tBatchNo, tClaimNo, tMemberNo, nDepID, nPracNo, Original_id, Original_FK_tblBatchSummary, Original_tBatchNo, Original_tClaimNo, Original_tMemberNo, Original_nDepID, Original_nPracNo, Original_id)
        End Function
    End Class
    
End Namespace
