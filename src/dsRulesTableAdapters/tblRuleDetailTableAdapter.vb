Option Strict Off
Option Explicit On

Namespace dsRulesTableAdapters
    
#Region "tblRuleDetailTableAdapter "
    ''' <summary>
    ''' Table adapter for tblRuleDetail. It creates its adapter, connection and commands lazily, and
    ''' each public method opens and closes the connection itself unless the caller already has it
    ''' open.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblRuleDetailTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on first use through the Adapter property; always read it through that property
        ''' rather than this field.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Holds the connection that every command of this adapter shares. It stays Nothing until
        ''' the Connection getter first runs and builds one from the application settings, or until
        ''' a caller assigns one through the Connection setter, which never sets it back to Nothing.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Two-element array built on the first read of CommandCollection. Position 0 is the
        ''' full-table select and position 1 the per-rule delete. These commands are not reachable
        ''' through Adapter, so they get their connection only from InitCommandCollection or from
        ''' the Connection setter.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' True makes Fill empty the target table before reading.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Only sets ClearBeforeFill. The adapter, the connection and the commands are not created
        ''' here, so constructing the component reads neither the settings nor the database; the
        ''' first data call does that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Going through the property keeps the default in one place. Because it starts true, a
            ' second Fill into the same table replaces its rows instead of adding to them.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Lazy accessor used by every data method. The first read builds the adapter, its table
        ''' mapping and its write commands, and later reads return that same instance, so the
        ''' parameter objects created in InitAdapter are reused on every call. SelectCommand is not
        ''' set by InitAdapter; Fill and GetData attach it before each read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' All three write commands are created together here, so none of them is Nothing
                ' once this returns.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                ' At this point _adapter is never Nothing, because InitAdapter assigns it as its
                ' first step.
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend accessor for the shared connection. The getter creates a closed, settings-based
        ''' connection on first read. The setter points every command, built or not yet built, at
        ''' the new one. Assigning a connection is how this adapter is run against another database,
        ''' or how it joins a connection the caller has already opened.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Nothing here means no caller has assigned a connection and no earlier read
                ' created one. InitConnection then sets one up but does not open it.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' _connection is assigned before Adapter and CommandCollection are read. Reading
                ' them may build the adapter and command list for the first time, and that build
                ' reads Me.Connection. It therefore picks up the new value instead of creating a
                ' default connection from settings.
                Me._connection = value
                ' Reading Me.Adapter here builds the adapter if it does not exist yet. After these
                ' three checks the write commands point at value whether the adapter existed
                ' before this assignment or not.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Me.CommandCollection is read again on each pass, but after the first read it
                ' returns the same two-element array, so the loop runs exactly twice.
                Dim i As Integer = 0
                ' Commands in the collection, including the select used by Fill, must share the
                ' connection of the write commands so that they all run in the same open session.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        ' Setting Connection on a command does not open it. Fill, the direct
                        ' Insert, Update and Delete methods and DeleteAllforRule each open it when
                        ' they need it.
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so only this class and classes derived from it reach the raw select and
        ''' per-rule delete commands. Outside callers use Fill, GetData and DeleteAllforRule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' The collection is built once and reused. Parameter values set by one call stay
                ' on the command until the next call overwrites them.
                If (Me._commandCollection Is Nothing) Then
                    ' The first read builds both commands with whatever Me.Connection returns at
                    ' that moment. A connection assigned earlier through the setter is picked up,
                    ' and one assigned later is pushed into them by the setter's loop.
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Fill reads this on every call, so changing it between calls takes effect on the next
        ''' Fill. GetData never reads it.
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
        ''' Runs once, from the Adapter getter. Every parameter carries a SourceColumn and a
        ''' DataRowVersion, so Adapter.Update can fill it from a DataRow. The direct Insert, Update
        ''' and Delete methods ignore those settings and write each Value by position, so the order
        ''' of the Add calls below is part of their contract.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' Builds the adapter and its insert, update and delete commands once, on first use of
            ' Adapter. All three are bound to Me.Connection at that moment.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' One mapping is enough because command 0 returns a single result set, and the column
            ' mappings added to it below are applied whenever rows are copied into the typed
            ' table.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name a data adapter gives the first result set of a select. Mapping
            ' it to tblRuleDetail is what lets Fill and Update(dataSet) find the typed table.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblRuleDetail"
            ' Source and dataset column names are identical. Renaming a column on either side
            ' needs the matching mapping, SQL text and parameter SourceColumn changed together.
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("FK_RuleHeaderID", "FK_RuleHeaderID")
            tableMapping.ColumnMappings.Add("tbSchemeBen", "tbSchemeBen")
            tableMapping.ColumnMappings.Add("tbClaimMax", "tbClaimMax")
            tableMapping.ColumnMappings.Add("tbItemMax", "tbItemMax")
            tableMapping.ColumnMappings.Add("tbDepMax", "tbDepMax")
            tableMapping.ColumnMappings.Add("tbLevyPercentage", "tbLevyPercentage")
            tableMapping.ColumnMappings.Add("tbLevyAmt", "tbLevyAmt")
            tableMapping.ColumnMappings.Add("tbLevyMin", "tbLevyMin")
            tableMapping.ColumnMappings.Add("tbLevyMax", "tbLevyMax")
            tableMapping.ColumnMappings.Add("tbDiscount", "tbDiscount")
            tableMapping.ColumnMappings.Add("tbMedDiscount", "tbMedDiscount")
            tableMapping.ColumnMappings.Add("tbFlagError", "tbFlagError")
            tableMapping.ColumnMappings.Add("tbErrNo", "tbErrNo")
            tableMapping.ColumnMappings.Add("tbFlagMotivation", "tbFlagMotivation")
            tableMapping.ColumnMappings.Add("tbFlagProrata", "tbFlagProrata")
            ' Registering the mapping on the adapter is what makes Fill and Update apply it. A
            ' selected column with no entry falls back to the adapter's MissingMappingAction,
            ' which by default passes the source name through unchanged.
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete command is built first. Its thirty parameters are the ones Delete() sets
            ' by index and Adapter.Update fills from deleted rows.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Me.Connection either returns a caller-assigned connection or creates the
            ' settings-based one. The insert and update commands below get the same object from
            ' the same getter.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Optimistic concurrency check: a row is deleted only if every column still holds the
            ' value originally read. Two nullable columns that are both NULL never compare equal
            ' in SQL, so each column gets an @IsNull_ flag. When the flag is 1, only a NULL column
            ' matches. Zero rows affected means the line was changed or removed since it was read.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[tblRuleDetail] WHERE (([id] = @Original_id) AND ([FK_RuleHead"& _ 
                "erID] = @Original_FK_RuleHeaderID) AND ((@IsNull_tbSchemeBen = 1 AND [tbSchemeBe"& _ 
                "n] IS NULL) OR ([tbSchemeBen] = @Original_tbSchemeBen)) AND ((@IsNull_tbClaimMax"& _ 
                " = 1 AND [tbClaimMax] IS NULL) OR ([tbClaimMax] = @Original_tbClaimMax)) AND ((@"& _ 
                "IsNull_tbItemMax = 1 AND [tbItemMax] IS NULL) OR ([tbItemMax] = @Original_tbItemM"& _ 
                "ax)) AND ((@IsNull_tbDepMax = 1 AND [tbDepMax] IS NULL) OR ([tbDepMax] = @Origina"& _ 
                "l_tbDepMax)) AND ((@IsNull_tbLevyPercentage = 1 AND [tbLevyPercentage] IS NULL) O"& _ 
                "R ([tbLevyPercentage] = @Original_tbLevyPercentage)) AND ((@IsNull_tbLevyAmt = 1 "& _ 
                "AND [tbLevyAmt] IS NULL) OR ([tbLevyAmt] = @Original_tbLevyAmt)) AND ((@IsNull_tb"& _ 
                "LevyMin = 1 AND [tbLevyMin] IS NULL) OR ([tbLevyMin] = @Original_tbLevyMin)) AND "& _ 
                "((@IsNull_tbLevyMax = 1 AND [tbLevyMax] IS NULL) OR ([tbLevyMax] = @Original_tbLe"& _ 
                "vyMax)) AND ((@IsNull_tbDiscount = 1 AND [tbDiscount] IS NULL) OR ([tbDiscount] ="& _ 
                " @Original_tbDiscount)) AND ((@IsNull_tbMedDiscount = 1 AND [tbMedDiscount] IS NU"& _ 
                "LL) OR ([tbMedDiscount] = @Original_tbMedDiscount)) AND ((@IsNull_tbFlagError = 1"& _ 
                " AND [tbFlagError] IS NULL) OR ([tbFlagError] = @Original_tbFlagError)) AND ((@Is"& _ 
                "Null_tbErrNo = 1 AND [tbErrNo] IS NULL) OR ([tbErrNo] = @Original_tbErrNo)) AND ("& _ 
                "(@IsNull_tbFlagMotivation = 1 AND [tbFlagMotivation] IS NULL) OR ([tbFlagMotivati"& _ 
                "on] = @Original_tbFlagMotivation)) AND ((@IsNull_tbFlagProrata = 1 AND [tbFlagPro"& _ 
                "rata] IS NULL) OR ([tbFlagProrata] = @Original_tbFlagProrata)))"
            ' Text means the string is sent as a parameterised SQL statement, not as the name of a
            ' stored procedure.
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Delete() sets these parameters by position, so the order added here is fixed. 0 is
            ' id and 1 is FK_RuleHeaderID. Each later column k (0 for tbSchemeBen through 13 for
            ' tbFlagProrata) has its IsNull flag at 2+2k and its value at 3+2k. For example,
            ' tbLevyAmt is k=5, so its flag is at 12 and its value at 13.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' FK_RuleHeaderID, like id, has no IsNull pair, so the WHERE compares it with plain
            ' equality. A NULL in either column would never match, so both are taken as never
            ' NULL. Both use the Original row version, the only version a row marked Deleted still
            ' has.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FK_RuleHeaderID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FK_RuleHeaderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The true argument marks this as a null-mapping parameter. When Adapter.Update
            ' deletes a row, it fills the flag with 1 if the original tbSchemeBen was null and 0
            ' otherwise, matching the pair Delete() sets by hand.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tbSchemeBen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbSchemeBen", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Trace for an original NULL: the flag is 1 and the value is DBNull. The clause
            ' becomes (1 = 1 AND tbSchemeBen IS NULL) OR (tbSchemeBen = NULL). The second half is
            ' never true, so the row matches only if the column is still NULL. For an original
            ' 'ABC' the flag is 0, and only tbSchemeBen = 'ABC' can match.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tbSchemeBen", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbSchemeBen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tbClaimMax", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbClaimMax", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Every money or limit column uses this Decimal pair shape, down to tbMedDiscount. The
            ' flag reads the same SourceColumn as its value, so the adapter derives both from the
            ' one original field.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tbClaimMax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbClaimMax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tbItemMax", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbItemMax", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tbItemMax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbItemMax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tbDepMax", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbDepMax", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tbDepMax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbDepMax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tbLevyPercentage", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbLevyPercentage", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tbLevyPercentage", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbLevyPercentage", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tbLevyAmt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbLevyAmt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tbLevyAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbLevyAmt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tbLevyMin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbLevyMin", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tbLevyMin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbLevyMin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tbLevyMax", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbLevyMax", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tbLevyMax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbLevyMax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tbDiscount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbDiscount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tbDiscount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbDiscount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tbMedDiscount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbMedDiscount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tbMedDiscount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbMedDiscount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tbFlagError", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbFlagError", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' tbFlagError, tbFlagMotivation and tbFlagProrata are sent as Char, non-Unicode.
            ' tbErrNo is sent as NChar and tbSchemeBen as NVarChar. Changing a column's type means
            ' changing it in all three commands.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tbFlagError", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbFlagError", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tbErrNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbErrNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' SQL Server ignores trailing spaces when it compares strings with =. An original of
            ' 'E1' therefore still matches a stored 'E1' padded to the column width.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tbErrNo", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbErrNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tbFlagMotivation", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbFlagMotivation", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tbFlagMotivation", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbFlagMotivation", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tbFlagProrata", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbFlagProrata", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' This is the last pair, k = 13, at positions 28 and 29, which makes thirty parameters
            ' in all. Delete() writes index 29 as its final value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tbFlagProrata", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbFlagProrata", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The fifteen insert parameters below follow the INSERT column list exactly, positions
            ' 0 to 14, and Insert() writes them by those indexes.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Same shared connection as the delete command, so an insert and a delete issued while
            ' the caller holds the connection open run in the same session.
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' id is not in the column list, so its value is left to the database. The id on a
            ' newly added DataRow is not read back by this command.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[tblRuleDetail] ([FK_RuleHeaderID], [tbSchemeBen], [tbClaimMax]"& _ 
                ", [tbItemMax], [tbDepMax], [tbLevyPercentage], [tbLevyAmt], [tbLevyMin], [tbLevyM"& _ 
                "ax], [tbDiscount], [tbMedDiscount], [tbFlagError], [tbErrNo], [tbFlagMotivation]"& _ 
                ", [tbFlagProrata]) VALUES (@FK_RuleHeaderID, @tbSchemeBen, @tbClaimMax, @tbItemMa"& _ 
                "x, @tbDepMax, @tbLevyPercentage, @tbLevyAmt, @tbLevyMin, @tbLevyMax, @tbDiscount,"& _ 
                " @tbMedDiscount, @tbFlagError, @tbErrNo, @tbFlagMotivation, @tbFlagProrata)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Current version: when Adapter.Update inserts an Added row, the values come from the
            ' row as edited. An Added row has no Original version to read.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FK_RuleHeaderID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FK_RuleHeaderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbSchemeBen", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbSchemeBen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbClaimMax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbClaimMax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbItemMax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbItemMax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbDepMax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbDepMax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbLevyPercentage", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbLevyPercentage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbLevyAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbLevyAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbLevyMin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbLevyMin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbLevyMax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbLevyMax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbDiscount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbMedDiscount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "tbMedDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbFlagError", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbFlagError", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Size 0 on these string parameters lets the length follow the value. A string longer
            ' than the column is then rejected by the server with an error instead of being cut.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbErrNo", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbErrNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbFlagMotivation", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbFlagMotivation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbFlagProrata", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tbFlagProrata", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Update command layout: positions 0 to 14 hold the SET values in the order written in
            ' the statement, and position 15 holds the id used in the WHERE clause.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Bound to the same connection as the other two write commands.
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Unlike the delete command, this matches on id alone. An update overwrites the row
            ' whatever other changes were made since it was read, and it also rewrites
            ' FK_RuleHeaderID.
            Me._adapter.UpdateCommand.CommandText = "UPDATE tblRuleDetail"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET       FK_RuleHeaderID = @FK_RuleHeaderID, tbSchemeBen = @"& _ 
                "tbSchemeBen, tbClaimMax = @tbClaimMax, tbItemMax = @tbItemMax, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               tbDepMa"& _ 
                "x = @tbDepMax, tbLevyPercentage = @tbLevyPercentage, tbLevyAmt = @tbLevyAmt, tbLe"& _ 
                "vyMin = @tbLevyMin, tbLevyMax = @tbLevyMax, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               tbDiscount "& _ 
                "= @tbDiscount, tbMedDiscount = @tbMedDiscount, tbFlagError = @tbFlagError, tbErrN"& _ 
                "o = @tbErrNo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               tbFlagMotivation = @tbFlagMotivation, tbFlagProrata = @"& _ 
                "tbFlagProrata"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (id = @Original_id)"
            ' The statement text contains carriage-return and line-feed pairs built with ChrW(13)
            ' and ChrW(10). The server treats them as whitespace, so they do not change the
            ' meaning of the SQL.
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' These sizes state the column widths: 3 characters for tbSchemeBen, 10 for tbErrNo
            ' and 1 for each flag. The insert and delete parameters give size 0 and take the width
            ' from the value instead.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FK_RuleHeaderID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "FK_RuleHeaderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' With an explicit Size of 3, SqlParameter sends at most three characters. A longer
            ' value such as 'ABCDE' is written as 'ABC', whereas the insert command, with size 0,
            ' sends the whole string.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbSchemeBen", Global.System.Data.SqlDbType.NVarChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "tbSchemeBen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbClaimMax", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "tbClaimMax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbItemMax", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "tbItemMax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbDepMax", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "tbDepMax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbLevyPercentage", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "tbLevyPercentage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbLevyAmt", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "tbLevyAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbLevyMin", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "tbLevyMin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbLevyMax", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "tbLevyMax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbDiscount", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "tbDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbMedDiscount", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "tbMedDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbFlagError", Global.System.Data.SqlDbType.[Char], 1, Global.System.Data.ParameterDirection.Input, 0, 0, "tbFlagError", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The same rule applies to the other sized strings: tbErrNo is sent as at most 10
            ' characters, and each flag as at most 1.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbErrNo", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "tbErrNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbFlagMotivation", Global.System.Data.SqlDbType.[Char], 1, Global.System.Data.ParameterDirection.Input, 0, 0, "tbFlagMotivation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tbFlagProrata", Global.System.Data.SqlDbType.[Char], 1, Global.System.Data.ParameterDirection.Input, 0, 0, "tbFlagProrata", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Original_id is the last parameter, index 15, after the fifteen SET values at 0 to
            ' 14. It reads the Original row version, so a row whose id was edited in memory is
            ' still found by the id it was loaded with.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Runs at most once per adapter, because nothing sets _connection back to Nothing. A
        ''' settings value changed after the first read of Connection is not seen by this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' A new SqlConnection starts Closed. That is the state the data methods test for when
            ' they decide whether to close it again afterwards.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' Only the connection string is set here; nothing opens the connection until a command
            ' needs it.
            Me._connection.ConnectionString = Global.RenvaTro.My.MySettings.Default.conRENVATRO
        End Sub
        
        ''' <summary>
        ''' Builds both non-adapter commands in one pass. Each gets its connection from
        ''' Me.Connection, so each shares the object used by the write commands.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' In VB the array bound is the upper index, so this holds two commands, 0 and 1. Fill
            ' and GetData use 0 and DeleteAllforRule uses 1, so these positions must not shift.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Sharing the connection lets Fill and DeleteAllforRule run on a connection the caller
            ' opened, together with the write commands.
            Me._commandCollection(0).Connection = Me.Connection
            ' Reads every detail line of every rule, with no filter on FK_RuleHeaderID.
            Me._commandCollection(0).CommandText = "SELECT id, FK_RuleHeaderID, tbSchemeBen, tbClaimMax, tbItemMax, tbDepMax, tbLevyP"& _ 
                "ercentage, tbLevyAmt, tbLevyMin, tbLevyMax, tbDiscount, tbMedDiscount, tbFlagErro"& _ 
                "r, tbErrNo, tbFlagMotivation, tbFlagProrata FROM dbo.tblRuleDetail"
            ' Command 0 has no parameters. Fill and GetData attach it as the adapter's
            ' SelectCommand before each read.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            ' The per-rule delete gets the same connection as command 0, so a caller-opened
            ' connection covers both reads and deletes.
            Me._commandCollection(1).Connection = Me.Connection
            ' Removes all detail lines of one rule header in a single statement, without any
            ' concurrency check.
            Me._commandCollection(1).CommandText = "DELETE FROM [dbo].[tblRuleDetail] WHERE [FK_RuleHeaderID] = @FK_RuleHeaderID"
            ' Command 1 carries one parameter, at index 0, which DeleteAllforRule writes directly.
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Only DeleteAllforRule sets this value directly; the Original row version and source
            ' column are not used by that call.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FK_RuleHeaderID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "FK_RuleHeaderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Loads every tblRuleDetail row into the caller's typed table and returns the number of
        ''' rows read. The adapter opens the connection if it is closed and closes it afterwards,
        ''' and leaves an already open connection open. Rows arrive in the Unchanged state, so a
        ''' later Update sends nothing for them until they are edited.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsRules.tblRuleDetailDataTable) As Integer
            ' Select command 0 is attached on each call, so the adapter always reads the full
            ' table.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' ClearBeforeFill is true by default. When it is false, rows already in the table are
            ' kept and the rows read are added to or merged with them.
            If (Me.ClearBeforeFill = true) Then
                ' Clear removes rows without marking them Deleted. Nothing cleared here is removed
                ' from the database by a later Update, and any unsaved edits in the table are
                ' lost.
                dataTable.Clear
            End If
            ' Returns the number of rows read; 0 when the table is empty.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a new table on every call. A table returned earlier is not refreshed, and edits
        ''' made to it are not affected by this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsRules.tblRuleDetailDataTable
            ' A fresh table is filled here, so ClearBeforeFill has no effect on GetData.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' The typed table brings its own columns, so the mapped values land in typed columns
            ' rather than in columns inferred from the reader.
            Dim dataTable As dsRules.tblRuleDetailDataTable = New dsRules.tblRuleDetailDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Rows are sent one at a time, each with its own command. Nothing here starts a
        ''' transaction, so rows written before a failing row stay written. The adapter accepts the
        ''' changes of each row it saves, so a second call sends nothing for those rows. A modified
        ''' row whose id no longer exists also raises DBConcurrencyException, because the update
        ''' then affects no row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsRules.tblRuleDetailDataTable) As Integer
            ' Each row is sent according to its RowState. Added rows use the insert command,
            ' modified rows the update command and deleted rows the delete command. A delete that
            ' affects no row makes the adapter throw DBConcurrencyException.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Only rows whose RowState is Added, Modified or Deleted cause a command to run. Unchanged
        ''' rows add no database work, and the return value counts only the rows written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsRules) As Integer
            ' Works only on the table named tblRuleDetail in the dataset, through the table
            ' mapping above.
            Return Me.Adapter.Update(dataSet, "tblRuleDetail")
        End Function
        
        ''' <summary>
        ''' The row's RowState decides which of the three commands runs. An Unchanged row sends
        ''' nothing, and the call returns 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in an array so it takes the same path as the multi-row
            ' overload.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Rows in the array may mix Added, Modified and Deleted states and are processed in array
        ''' order. An empty array returns 0 without touching the database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Rows must belong to tblRuleDetailDataTable, because the commands read these column
            ' names from them.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes one row by id only when every other column still holds the value passed. It
        ''' returns the count of rows removed: 1 on a match, 0 when the id is gone or any column
        ''' differs. A 0 does not throw, so the caller must check the result to notice a concurrent
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_id As Long, ByVal Original_FK_RuleHeaderID As Long, ByVal Original_tbSchemeBen As String, ByVal Original_tbClaimMax As Global.System.Nullable(Of Decimal), ByVal Original_tbItemMax As Global.System.Nullable(Of Decimal), ByVal Original_tbDepMax As Global.System.Nullable(Of Decimal), ByVal Original_tbLevyPercentage As Global.System.Nullable(Of Decimal), ByVal Original_tbLevyAmt As Global.System.Nullable(Of Decimal), ByVal Original_tbLevyMin As Global.System.Nullable(Of Decimal), ByVal Original_tbLevyMax As Global.System.Nullable(Of Decimal), ByVal Original_tbDiscount As Global.System.Nullable(Of Decimal), ByVal Original_tbMedDiscount As Global.System.Nullable(Of Decimal), ByVal Original_tbFlagError As String, ByVal Original_tbErrNo As String, ByVal Original_tbFlagMotivation As String, ByVal Original_tbFlagProrata As String) As Integer
            ' Pass every column exactly as it was read. Any mismatch, including passing an empty
            ' string where the column was NULL, leaves the row in place and returns 0.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id,Long)
            ' Position 1 holds FK_RuleHeaderID. Like id, it has no IsNull flag, so its value must
            ' equal the stored one exactly.
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_FK_RuleHeaderID,Long)
            ' Only Nothing sets the flag to 1. An empty string sets the flag to 0 and is compared
            ' with =, so it never matches a NULL column.
            If (Original_tbSchemeBen Is Nothing) Then
                ' Trace: passing Nothing for tbSchemeBen writes 1 at index 2 and DBNull at index
                ' 3. The row is then deleted only if the stored tbSchemeBen is still NULL.
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_tbSchemeBen,String)
            End If
            ' For the nullable decimals the branch order is reversed: a value sets the flag to 0,
            ' and no value sets the flag to 1 with DBNull.
            If (Original_tbClaimMax.HasValue = true) Then
                ' Trace: passing 250 for tbClaimMax writes 0 at index 4 and 250 at index 5. The
                ' clause reduces to tbClaimMax = 250, so a stored 250 matches, while a stored NULL
                ' or 300 leaves the row in place.
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_tbClaimMax.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Original_tbItemMax.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_tbItemMax.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Original_tbDepMax.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_tbDepMax.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            ' tbLevyPercentage is column k = 4, so its flag is at 2 + 2×4 = 10 and its value at
            ' 11, as written here.
            If (Original_tbLevyPercentage.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_tbLevyPercentage.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_tbLevyAmt.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_tbLevyAmt.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Original_tbLevyMin.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_tbLevyMin.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_tbLevyMax.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_tbLevyMax.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_tbDiscount.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_tbDiscount.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Original_tbMedDiscount.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_tbMedDiscount.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            ' The Char flags follow the same Nothing test as tbSchemeBen. tbFlagError is k = 10,
            ' giving flag index 22 and value index 23.
            If (Original_tbFlagError Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_tbFlagError,String)
            End If
            ' A value for tbErrNo is compared with =, so trailing spaces padded by the column do
            ' not block a match. Different leading characters or a different case, where the
            ' collation is case-sensitive, do block it.
            If (Original_tbErrNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_tbErrNo,String)
            End If
            If (Original_tbFlagMotivation Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_tbFlagMotivation,String)
            End If
            If (Original_tbFlagProrata Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_tbFlagProrata,String)
            End If
            ' ConnectionState is a flags value, so the test masks with Open rather than comparing
            ' whole states.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' The state was captured before this test, which lets the Finally block tell a
            ' connection opened by this call from one the caller had opened. The And masks the
            ' Open bit of the state.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' If Open throws, for example because the server cannot be reached, the exception
                ' leaves before the Try starts. No Close is attempted on a connection that never
                ' opened.
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            ' Finally runs even when ExecuteNonQuery throws, so a connection opened here is not
            ' left open on a failed delete.
            Try 
                ' Returns the number of rows the DELETE removed. These are only rows with the
                ' given id, and they count only when every compared column also matched.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' The connection is closed only if it was Closed before the call. A connection the
                ' caller opened, for example around a transaction, stays open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' Close undoes only the Open done above. Any exception from ExecuteNonQuery
                    ' still propagates once this runs.
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Adds one row from plain values rather than from a DataRow. Nothing in memory changes, so
        ''' a table filled earlier shows the new row only after it is filled again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal FK_RuleHeaderID As Long, ByVal tbSchemeBen As String, ByVal tbClaimMax As Global.System.Nullable(Of Decimal), ByVal tbItemMax As Global.System.Nullable(Of Decimal), ByVal tbDepMax As Global.System.Nullable(Of Decimal), ByVal tbLevyPercentage As Global.System.Nullable(Of Decimal), ByVal tbLevyAmt As Global.System.Nullable(Of Decimal), ByVal tbLevyMin As Global.System.Nullable(Of Decimal), ByVal tbLevyMax As Global.System.Nullable(Of Decimal), ByVal tbDiscount As Global.System.Nullable(Of Decimal), ByVal tbMedDiscount As Global.System.Nullable(Of Decimal), ByVal tbFlagError As String, ByVal tbErrNo As String, ByVal tbFlagMotivation As String, ByVal tbFlagProrata As String) As Integer
            ' Parameters are set by position 0 to 14 in the order of the INSERT column list.
            ' Returns rows inserted, 1 on success.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(FK_RuleHeaderID,Long)
            ' Nothing becomes DBNull; an empty string is stored as an empty string, not as NULL.
            If (tbSchemeBen Is Nothing) Then
                ' The same rule holds for every string argument below: Nothing is stored as NULL,
                ' while any other string, even an empty one, is sent as written.
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(tbSchemeBen,String)
            End If
            ' Trace: passing 100 writes 100 at index 2. Passing a Nullable with no value writes
            ' DBNull, so the column is stored as NULL.
            If (tbClaimMax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(tbClaimMax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (tbItemMax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(tbItemMax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (tbDepMax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(tbDepMax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (tbLevyPercentage.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(tbLevyPercentage.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (tbLevyAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(tbLevyAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (tbLevyMin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(tbLevyMin.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (tbLevyMax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(tbLevyMax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (tbDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(tbDiscount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (tbMedDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(tbMedDiscount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (tbFlagError Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(tbFlagError,String)
            End If
            If (tbErrNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(tbErrNo,String)
            End If
            If (tbFlagMotivation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(tbFlagMotivation,String)
            End If
            If (tbFlagProrata Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(tbFlagProrata,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            ' Same open and close rule as Delete: open only when not already open.
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Opened only when the Open bit was not set. A caller-opened connection, with any
                ' transaction the caller set on this command, is used as it stands.
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' Any server error surfaces here as a SqlException, for example a string longer
                ' than its column. The Finally block still closes a connection that this call
                ' opened.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' The test compares with Closed as a whole state. A connection that was already
                ' open before the call is never closed here.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Overwrites every column of the row with id Original_id and returns the number of rows
        ''' changed, 1 or 0. No other column is compared, so a concurrent edit is silently replaced.
        ''' Original_id is an Integer here while Delete takes a Long, so this overload reaches only
        ''' ids within the Integer range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal FK_RuleHeaderID As Long, ByVal tbSchemeBen As String, ByVal tbClaimMax As Global.System.Nullable(Of Decimal), ByVal tbItemMax As Global.System.Nullable(Of Decimal), ByVal tbDepMax As Global.System.Nullable(Of Decimal), ByVal tbLevyPercentage As Global.System.Nullable(Of Decimal), ByVal tbLevyAmt As Global.System.Nullable(Of Decimal), ByVal tbLevyMin As Global.System.Nullable(Of Decimal), ByVal tbLevyMax As Global.System.Nullable(Of Decimal), ByVal tbDiscount As Global.System.Nullable(Of Decimal), ByVal tbMedDiscount As Global.System.Nullable(Of Decimal), ByVal tbFlagError As String, ByVal tbErrNo As String, ByVal tbFlagMotivation As String, ByVal tbFlagProrata As String, ByVal Original_id As Integer) As Integer
            ' Positions 0 to 14 follow the SET list, and every column is overwritten, so a caller
            ' must pass all current values, not just changed ones. Passing Nothing for a column
            ' sets it to NULL.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(FK_RuleHeaderID,Long)
            ' Nothing for tbSchemeBen writes NULL into the column. It does not keep the stored
            ' value, because the SET list always names every column.
            If (tbSchemeBen Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(tbSchemeBen,String)
            End If
            ' Trace: a tbClaimMax with no value writes DBNull at index 2, so the stored amount
            ' becomes NULL even if the caller meant to leave it alone.
            If (tbClaimMax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(tbClaimMax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (tbItemMax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(tbItemMax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (tbDepMax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(tbDepMax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (tbLevyPercentage.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(tbLevyPercentage.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (tbLevyAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(tbLevyAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (tbLevyMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(tbLevyMin.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (tbLevyMax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(tbLevyMax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (tbDiscount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(tbDiscount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (tbMedDiscount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(tbMedDiscount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (tbFlagError Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(tbFlagError,String)
            End If
            If (tbErrNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(tbErrNo,String)
            End If
            If (tbFlagMotivation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(tbFlagMotivation,String)
            End If
            If (tbFlagProrata Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(tbFlagProrata,String)
            End If
            ' This is the only value in the WHERE clause. When no row has this id, nothing is
            ' changed and 0 is returned.
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_id,Integer)
            ' Index 15, set just above, receives the Integer widened to the BigInt parameter type.
            ' It is the only value the WHERE clause reads.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            ' Same open and close rule as Delete: open only when not already open.
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Same open-only-if-needed rule as Insert and Delete. A caller holding an open
                ' connection can group several updates in its own transaction.
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' Returns 1 when a row with that id exists and 0 when none does. A 0 raises no
                ' exception here, unlike a row sent through Adapter.Update.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Removes every detail line whose FK_RuleHeaderID equals the argument and returns how many
        ''' were removed. No column values are checked, so lines changed by someone else since they
        ''' were read are removed as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteAllforRule(ByVal FK_RuleHeaderID As Long) As Integer
            ' Uses command 1 from the collection rather than the adapter, so it runs outside any
            ' DataTable. Rows already loaded in memory for this rule are not removed.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            ' Index 0 is the command's only parameter. The value set here stays on the shared
            ' command until the next call writes over it.
            command.Parameters(0).Value = CType(FK_RuleHeaderID,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' Same open and close rule as Delete: open only when not already open.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Same rule as the other direct methods: the connection is opened here only when
                ' it was not already open.
                command.Connection.Open
            End If
            ' returnValue is declared outside the Try and returned after the Finally block. The
            ' result is the same as returning inside the Try, as the other methods do.
            Dim returnValue As Integer
            Try 
                ' A server error, such as a constraint violation raised by the delete, propagates
                ' from here after the Finally block has run.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' Only a connection that was Closed on entry is closed again. A caller's open
                    ' connection and its transaction stay as they were.
                    command.Connection.Close
                End If
            End Try
            ' Returns the number of lines deleted; 0 when the rule has none.
            Return returnValue
        End Function
    End Class
#End Region
    
End Namespace
