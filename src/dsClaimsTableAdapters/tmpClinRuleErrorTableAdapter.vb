' Reads and writes rows of the SQL Server table tmpClinRuleError for the typed table
' dsClaims.tmpClinRuleErrorDataTable. It uses one SqlDataAdapter, one SqlConnection and a
' two-command array, each built the first time its property is read. The Adapter and
' CommandCollection getters build their commands through the Connection getter, so all commands
' share one connection object, and assigning Connection later pushes the new one into every built
' command. Fill and GetData run the stored SELECT, and the Update overloads taking tables, a
' DataSet or rows let the adapter pick INSERT, UPDATE or DELETE per row state. Delete, Insert and
' the long Update fill those same commands' parameters by position and run them at once.
Imports System.Data.SqlClient
Namespace dsClaimsTableAdapters
    
    ''' <summary>
    ''' An instance holds no row data of its own. Its state is the adapter, the connection, the
    ''' command array and the ClearBeforeFill flag. The first three are built on first use rather
    ''' than in the constructor, so creating an instance neither reads the connection setting nor
    ''' opens anything. All commands are plain text SQL against tmpClinRuleError.
    ''' </summary>
    <Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tmpClinRuleErrorTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Set by InitAdapter the first time the Adapter property is read, and Nothing until then.
        ''' Read it through Adapter, not directly, because Delete, Insert and the long Update use
        ''' the adapter's Delete, Insert and Update commands and assume they already exist.
        ''' </summary>
        Private WithEvents _adapter As SqlDataAdapter
        
        ''' <summary>
        ''' The one connection object shared by every command built in this class. It stays Nothing
        ''' until the Connection getter calls InitConnection or a caller assigns Connection.
        ''' Commands built later pick up whatever this holds at that moment through the Connection
        ''' getter.
        ''' </summary>
        Private _connection As SqlConnection
        
        ''' <summary>
        ''' Holds two commands once built: index 0 is the column SELECT used by Fill and GetData,
        ''' and index 1 is the unfiltered DELETE used by DeleteQuery. Callers reach them only by
        ''' position, so changing the order or adding a command in front would change which SQL
        ''' those methods run.
        ''' </summary>
        Private _commandCollection() As SqlCommand
        
        ''' <summary>
        ''' Read only by Fill. GetData always fills a new, empty table, so the flag has no effect
        ''' there.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' ClearBeforeFill starts True, so by default Fill replaces the table's rows instead of
            ' adding to them. Nothing else is set here, so the adapter, connection and commands
            ' still do not exist after construction.
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As SqlDataAdapter
            Get
                ' Builds the adapter, its table mapping and its three data-changing commands on
                ' the first read. Building the adapter also reads Connection, which can create the
                ' connection as a side effect.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As SqlConnection
            Get
                ' Creates the connection from the application setting on the first read. After
                ' that, the same object is returned until the setter replaces it.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before the adapter is touched. If the Adapter getter below
                ' has to build the adapter now, InitAdapter reads this new value through
                ' Connection, so the fresh commands already point at it.
                Me._connection = value
                ' Only the three data-changing commands are reassigned here. The adapter's
                ' SelectCommand is whichever CommandCollection entry Fill or GetData last set, and
                ' that entry is reached by the loop below rather than through the adapter.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection here builds the two commands if they do not exist yet.
                ' Either way, both end on the new connection, so Fill, GetData and DeleteQuery use
                ' the same connection as the adapter's Insert, Update and Delete commands.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As SqlCommand()
            Get
                ' The SELECT and delete-all commands are created on the first read. They take the
                ' connection current at that time from the Connection getter.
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
            ' Builds the adapter with its table mapping and its DELETE, INSERT and UPDATE
            ' commands, but no SelectCommand. Fill and GetData assign CommandCollection(0) to it
            ' before each fill. Each command receives Connection, which creates the connection if
            ' none exists yet.
            Me._adapter = New SqlDataAdapter()
            ' The adapter names the first result set "Table" when it fills or updates without a
            ' table name. Mapping that name here sends those rows to the DataSet table
            ' tmpClinRuleError.
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tmpClinRuleError"
            ' Each of the sixteen columns read by the SELECT maps to a DataTable column of the
            ' same name, so column names in the SQL and in the typed table must match exactly for
            ' values to land in the right place.
            tableMapping.ColumnMappings.Add("FK_MemberID", "FK_MemberID")
            tableMapping.ColumnMappings.Add("FK_DepID", "FK_DepID")
            tableMapping.ColumnMappings.Add("tTarifCode", "tTarifCode")
            tableMapping.ColumnMappings.Add("dServIn_ThisRec", "dServIn_ThisRec")
            tableMapping.ColumnMappings.Add("dServIn_PrevRec", "dServIn_PrevRec")
            tableMapping.ColumnMappings.Add("tToothNo_ThisRec", "tToothNo_ThisRec")
            tableMapping.ColumnMappings.Add("tToothNo_PrevRec", "tToothNo_PrevRec")
            tableMapping.ColumnMappings.Add("id_ThisRec", "id_ThisRec")
            tableMapping.ColumnMappings.Add("id_PrevRec", "id_PrevRec")
            tableMapping.ColumnMappings.Add("tParm1", "tParm1")
            tableMapping.ColumnMappings.Add("tParm2", "tParm2")
            tableMapping.ColumnMappings.Add("tParm3", "tParm3")
            tableMapping.ColumnMappings.Add("tParm8", "tParm8")
            tableMapping.ColumnMappings.Add("tErrorCode", "tErrorCode")
            ' The id column is mapped so Fill loads it. It is absent from the INSERT column list
            ' and from the UPDATE SET list, though, so the adapter only ever uses it in WHERE
            ' clauses, never writes it.
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("intCounter", "intCounter")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Used by Adapter.Update for rows in the Deleted state, and also run directly by the
            ' Delete method below, which sets the same parameters by index.
            Me._adapter.DeleteCommand = New SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' A row is deleted only if every column still holds its original value, and each
            ' nullable column is tested with a flag pair. For example, if the original FK_MemberID
            ' is 5, the flag is 0, so the first branch fails and the test becomes [FK_MemberID] =
            ' 5. If the original tParm1 is null, the flag is 1 and the value is NULL; the first
            ' branch then needs the column to be NULL, and the second branch can never be true
            ' under SQL NULL rules.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tmpClinRuleError] WHERE (((@IsNull_FK_MemberID = 1 AND [FK_MemberID]"& _ 
                " IS NULL) OR ([FK_MemberID] = @Original_FK_MemberID)) AND ((@IsNull_FK_DepID = "& _ 
                "1 AND [FK_DepID] IS NULL) OR ([FK_DepID] = @Original_FK_DepID)) AND ((@IsNull_tT"& _ 
                "arifCode = 1 AND [tTarifCode] IS NULL) OR ([tTarifCode] = @Original_tTarifCode))"& _ 
                " AND ((@IsNull_dServIn_ThisRec = 1 AND [dServIn_ThisRec] IS NULL) OR ([dServIn_"& _ 
                "ThisRec] = @Original_dServIn_ThisRec)) AND ((@IsNull_dServIn_PrevRec = 1 AND [dS"& _ 
                "ervIn_PrevRec] IS NULL) OR ([dServIn_PrevRec] = @Original_dServIn_PrevRec)) AND "& _ 
                "((@IsNull_tToothNo_ThisRec = 1 AND [tToothNo_ThisRec] IS NULL) OR ([tToothNo_Thi"& _ 
                "sRec] = @Original_tToothNo_ThisRec)) AND ((@IsNull_tToothNo_PrevRec = 1 AND [tToo"& _ 
                "thNo_PrevRec] IS NULL) OR ([tToothNo_PrevRec] = @Original_tToothNo_PrevRec)) AND "& _ 
                "((@IsNull_id_ThisRec = 1 AND [id_ThisRec] IS NULL) OR ([id_ThisRec] = @Original_"& _ 
                "id_ThisRec)) AND ((@IsNull_id_PrevRec = 1 AND [id_PrevRec] IS NULL) OR ([id_Prev"& _ 
                "Rec] = @Original_id_PrevRec)) AND ((@IsNull_tParm1 = 1 AND [tParm1] IS NULL) OR "& _ 
                "([tParm1] = @Original_tParm1)) AND ((@IsNull_tParm2 = 1 AND [tParm2] IS NULL) OR"& _ 
                " ([tParm2] = @Original_tParm2)) AND ((@IsNull_tParm3 = 1 AND [tParm3] IS NULL) OR"& _ 
                " ([tParm3] = @Original_tParm3)) AND ((@IsNull_tParm8 = 1 AND [tParm8] IS NULL) OR"& _ 
                " ([tParm8] = @Original_tParm8)) AND ([id] = @Original_id) AND ((@IsNull_intCounter"& _ 
                " = 1 AND [intCounter] IS NULL) OR ([intCounter] = @Original_intCounter)))"
            ' Text command type means the string above is sent as SQL. Parameters are matched by
            ' their @ names, while the Delete method sets them by collection index.
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            ' Each nullable column gets two parameters in a fixed order: an Int flag, then the
            ' typed original value. The flag is built with SourceColumnNullMapping set (the True
            ' argument), so during Adapter.Update it becomes 1 when the row's original value is
            ' null and 0 otherwise.
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_FK_MemberID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "FK_MemberID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' The value parameters read DataRowVersion.Original, the value as loaded before any
            ' edits. That keeps the WHERE test matching the row as it was read, even after the
            ' DataRow has been changed.
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_FK_MemberID", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "FK_MemberID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_FK_DepID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "FK_DepID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_FK_DepID", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "FK_DepID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_tTarifCode", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tTarifCode", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Text columns use NVarChar with size 0, so SqlClient takes the length from each value
            ' it sends rather than from a fixed size declared here.
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_tTarifCode", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tTarifCode", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_dServIn_ThisRec", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "dServIn_ThisRec", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Both service-date columns are typed SmallDateTime, so the Date values compared here
            ' are sent as that SQL Server type.
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_dServIn_ThisRec", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "dServIn_ThisRec", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_dServIn_PrevRec", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "dServIn_PrevRec", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_dServIn_PrevRec", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "dServIn_PrevRec", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_tToothNo_ThisRec", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tToothNo_ThisRec", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_tToothNo_ThisRec", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tToothNo_ThisRec", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_tToothNo_PrevRec", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tToothNo_PrevRec", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_tToothNo_PrevRec", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tToothNo_PrevRec", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_id_ThisRec", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "id_ThisRec", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_id_ThisRec", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "id_ThisRec", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_id_PrevRec", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "id_PrevRec", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_id_PrevRec", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "id_PrevRec", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_tParm1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_tParm1", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_tParm2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_tParm2", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_tParm3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_tParm3", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_tParm8", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm8", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_tParm8", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm8", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Original_id has no null flag, because the WHERE clause tests [id] = @Original_id
            ' directly. It sits at index 26, between the tParm8 pair (24, 25) and the intCounter
            ' pair (27, 28), which is exactly where the Delete method writes it.
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_id", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "id", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_intCounter", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "intCounter", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_intCounter", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "intCounter", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Used by Adapter.Update for rows in the Added state, and run directly by the Insert
            ' method below, which fills the fifteen parameters by index.
            Me._adapter.InsertCommand = New SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The fifteen columns are listed in the same order as the parameters added below. id
            ' gets no value, so whatever the database assigns to it is not read back into the
            ' DataRow by this command.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [tmpClinRuleError] ([FK_MemberID], [FK_DepID], [tTarifCode], [dServIn"& _ 
                "_ThisRec], [dServIn_PrevRec], [tToothNo_ThisRec], [tToothNo_PrevRec], [id_ThisRe"& _ 
                "c], [id_PrevRec], [tParm1], [tParm2], [tParm3], [tParm8], [tErrorCode], [intCoun"& _ 
                "ter]) VALUES (@FK_MemberID, @FK_DepID, @tTarifCode, @dServIn_ThisRec, @dServIn_P"& _ 
                "revRec, @tToothNo_ThisRec, @tToothNo_PrevRec, @id_ThisRec, @id_PrevRec, @tParm1,"& _ 
                " @tParm2, @tParm3, @tParm8, @tErrorCode, @intCounter)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            ' Insert parameters read DataRowVersion.Current, the row's present values. They carry
            ' no null flags because the INSERT needs no WHERE clause. A null in the row is sent as
            ' NULL.
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@FK_MemberID", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "FK_MemberID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@FK_DepID", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "FK_DepID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@tTarifCode", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tTarifCode", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@dServIn_ThisRec", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "dServIn_ThisRec", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@dServIn_PrevRec", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "dServIn_PrevRec", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@tToothNo_ThisRec", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tToothNo_ThisRec", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@tToothNo_PrevRec", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tToothNo_PrevRec", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@id_ThisRec", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "id_ThisRec", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@id_PrevRec", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "id_PrevRec", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@tParm1", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@tParm2", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@tParm3", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@tParm8", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm8", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@tErrorCode", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tErrorCode", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' intCounter travels as SmallInt, matching the Short type the Insert and Update
            ' methods accept for it.
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@intCounter", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "intCounter", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Used by Adapter.Update for rows in the Modified state, and run directly by the long
            ' Update method, which fills all 44 parameters by index.
            Me._adapter.UpdateCommand = New SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The SET part writes the fifteen current values, and the WHERE part repeats the
            ' DELETE's full original-value test. The row is changed only if nobody altered it
            ' since it was read. id is never in SET, so an update can't change a row's id.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [tmpClinRuleError] SET [FK_MemberID] = @FK_MemberID, [FK_DepID] = @FK_DepI"& _ 
                "D, [tTarifCode] = @tTarifCode, [dServIn_ThisRec] = @dServIn_ThisRec, [dServIn_Pr"& _ 
                "evRec] = @dServIn_PrevRec, [tToothNo_ThisRec] = @tToothNo_ThisRec, [tToothNo_Pre"& _ 
                "vRec] = @tToothNo_PrevRec, [id_ThisRec] = @id_ThisRec, [id_PrevRec] = @id_PrevRe"& _ 
                "c, [tParm1] = @tParm1, [tParm2] = @tParm2, [tParm3] = @tParm3, [tParm8] = @tParm8"& _ 
                ", [tErrorCode] = @tErrorCode, [intCounter] = @intCounter WHERE (((@IsNull_FK_Memb"& _ 
                "erID = 1 AND [FK_MemberID] IS NULL) OR ([FK_MemberID] = @Original_FK_MemberID)) "& _ 
                "AND ((@IsNull_FK_DepID = 1 AND [FK_DepID] IS NULL) OR ([FK_DepID] = @Original_FK"& _ 
                "_DepID)) AND ((@IsNull_tTarifCode = 1 AND [tTarifCode] IS NULL) OR ([tTarifCode]"& _ 
                " = @Original_tTarifCode)) AND ((@IsNull_dServIn_ThisRec = 1 AND [dServIn_ThisRec"& _ 
                "] IS NULL) OR ([dServIn_ThisRec] = @Original_dServIn_ThisRec)) AND ((@IsNull_dSe"& _ 
                "rvIn_PrevRec = 1 AND [dServIn_PrevRec] IS NULL) OR ([dServIn_PrevRec] = @Origina"& _ 
                "l_dServIn_PrevRec)) AND ((@IsNull_tToothNo_ThisRec = 1 AND [tToothNo_ThisRec] IS"& _ 
                " NULL) OR ([tToothNo_ThisRec] = @Original_tToothNo_ThisRec)) AND ((@IsNull_tToot"& _ 
                "hNo_PrevRec = 1 AND [tToothNo_PrevRec] IS NULL) OR ([tToothNo_PrevRec] = @Origin"& _ 
                "al_tToothNo_PrevRec)) AND ((@IsNull_id_ThisRec = 1 AND [id_ThisRec] IS NULL) OR "& _ 
                "([id_ThisRec] = @Original_id_ThisRec)) AND ((@IsNull_id_PrevRec = 1 AND [id_Prev"& _ 
                "Rec] IS NULL) OR ([id_PrevRec] = @Original_id_PrevRec)) AND ((@IsNull_tParm1 = 1 "& _ 
                "AND [tParm1] IS NULL) OR ([tParm1] = @Original_tParm1)) AND ((@IsNull_tParm2 = 1 "& _ 
                "AND [tParm2] IS NULL) OR ([tParm2] = @Original_tParm2)) AND ((@IsNull_tParm3 = 1"& _ 
                " AND [tParm3] IS NULL) OR ([tParm3] = @Original_tParm3)) AND ((@IsNull_tParm8 = "& _ 
                "1 AND [tParm8] IS NULL) OR ([tParm8] = @Original_tParm8)) AND ([id] = @Original_"& _ 
                "id) AND ((@IsNull_intCounter = 1 AND [intCounter] IS NULL) OR ([intCounter] = @O"& _ 
                "riginal_intCounter)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            ' Indexes 0 to 14 hold the new values in the same column order as the INSERT. The long
            ' Update method writes its first fifteen arguments into exactly these slots.
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@FK_MemberID", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "FK_MemberID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@FK_DepID", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "FK_DepID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@tTarifCode", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tTarifCode", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@dServIn_ThisRec", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "dServIn_ThisRec", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@dServIn_PrevRec", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "dServIn_PrevRec", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@tToothNo_ThisRec", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tToothNo_ThisRec", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@tToothNo_PrevRec", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tToothNo_PrevRec", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@id_ThisRec", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "id_ThisRec", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@id_PrevRec", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "id_PrevRec", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@tParm1", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@tParm2", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@tParm3", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@tParm8", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm8", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@tErrorCode", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tErrorCode", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@intCounter", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "intCounter", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Indexes 15 to 43 repeat the DELETE command's 29 parameters in the same order, so
            ' each sits 15 places later here. For example, Original_id is 26 in the DELETE and 41
            ' in this command, and the intCounter pair moves from 27–28 to 42–43.
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_FK_MemberID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "FK_MemberID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_FK_MemberID", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "FK_MemberID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_FK_DepID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "FK_DepID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_FK_DepID", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "FK_DepID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_tTarifCode", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tTarifCode", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_tTarifCode", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tTarifCode", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_dServIn_ThisRec", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "dServIn_ThisRec", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_dServIn_ThisRec", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "dServIn_ThisRec", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_dServIn_PrevRec", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "dServIn_PrevRec", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_dServIn_PrevRec", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "dServIn_PrevRec", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_tToothNo_ThisRec", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tToothNo_ThisRec", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_tToothNo_ThisRec", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tToothNo_ThisRec", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_tToothNo_PrevRec", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tToothNo_PrevRec", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_tToothNo_PrevRec", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tToothNo_PrevRec", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_id_ThisRec", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "id_ThisRec", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_id_ThisRec", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "id_ThisRec", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_id_PrevRec", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "id_PrevRec", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_id_PrevRec", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "id_PrevRec", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_tParm1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_tParm1", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_tParm2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_tParm2", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_tParm3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_tParm3", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_tParm8", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm8", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_tParm8", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "tParm8", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' As in the DELETE, the id comparison has no null flag, so an UPDATE cannot match a
            ' row whose id is null.
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_id", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "id", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_intCounter", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "intCounter", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_intCounter", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "intCounter", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Creates the connection from the conRENVATRO setting. It is not opened here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' Each adapter instance gets its own new SqlConnection object. Two adapters share a
            ' connection only if one is assigned to the other's Connection property.
            Me._connection = New SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.conRENVATRO
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' New SqlCommand(1) {} declares upper bound 1, so the array has two slots, 0 and 1,
            ' and both are filled below.
            Me._commandCollection = New SqlCommand(1) {}
            Me._commandCollection(0) = New SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Reads all sixteen mapped columns with no WHERE or ORDER BY. Fill therefore loads the
            ' whole table, and the order rows arrive in is not fixed by this query.
            Me._commandCollection(0).CommandText = "SELECT FK_MemberID, FK_DepID, tTarifCode, dServIn_ThisRec, dServIn_PrevRec, tToot"& _ 
                "hNo_ThisRec, tToothNo_PrevRec, id_ThisRec, id_PrevRec, tParm1, tParm2, tParm3, t"& _ 
                "Parm8, tErrorCode, id, intCounter FROM tmpClinRuleError"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New SqlCommand()
            ' Like index 0, this command takes the connection through the Connection getter, so it
            ' shares the adapter's connection.
            Me._commandCollection(1).Connection = Me.Connection
            ' With no WHERE clause this removes every row in the table, whatever their values, and
            ' it does not consult any DataTable.
            Me._commandCollection(1).CommandText = "DELETE FROM tmpClinRuleError"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClaims.tmpClinRuleErrorDataTable) As Integer
            ' SelectCommand is reassigned on every call, so Fill always runs the SELECT from
            ' CommandCollection(0), even if the adapter's SelectCommand was changed elsewhere in
            ' between.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When the flag is True, existing rows are removed from the DataTable first, so the
            ' table ends up holding only the rows just read. When it is False, fetched rows are
            ' added to what the table already holds.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Adapter.Fill opens the connection if it is closed and returns it to closed
            ' afterwards; an already open connection stays open. The count returned is the number
            ' of rows the fill added or refreshed in the DataTable.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsClaims.tmpClinRuleErrorDataTable
            ' GetData builds a new DataTable and returns it instead of a count. Because the table
            ' starts empty, ClearBeforeFill makes no difference here.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsClaims.tmpClinRuleErrorDataTable = New dsClaims.tmpClinRuleErrorDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsClaims.tmpClinRuleErrorDataTable) As Integer
            ' Sends each changed row through the INSERT, UPDATE or DELETE command that matches its
            ' RowState and returns the number of rows affected. If an UPDATE or DELETE matches no
            ' row because the original values no longer match, the adapter raises a concurrency
            ' exception instead of silently skipping the row.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsClaims) As Integer
            ' Works on the DataSet table named tmpClinRuleError only. Changes in other tables of
            ' the same DataSet are left alone.
            Return Me.Adapter.Update(dataSet, "tmpClinRuleError")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array, so the same per-row-state rules and
            ' concurrency check apply as for the table overload.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Rows whose RowState is Unchanged are skipped, so the return value counts only rows
            ' the commands actually affected.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_FK_MemberID As Global.System.Nullable(Of Long),  _
                    ByVal Original_FK_DepID As Global.System.Nullable(Of Long),  _
                    ByVal Original_tTarifCode As String,  _
                    ByVal Original_dServIn_ThisRec As Global.System.Nullable(Of Date),  _
                    ByVal Original_dServIn_PrevRec As Global.System.Nullable(Of Date),  _
                    ByVal Original_tToothNo_ThisRec As String,  _
                    ByVal Original_tToothNo_PrevRec As String,  _
                    ByVal Original_id_ThisRec As Global.System.Nullable(Of Long),  _
                    ByVal Original_id_PrevRec As Global.System.Nullable(Of Long),  _
                    ByVal Original_tParm1 As String,  _
                    ByVal Original_tParm2 As String,  _
                    ByVal Original_tParm3 As String,  _
                    ByVal Original_tParm8 As String,  _
                    ByVal Original_id As Long,  _
                    ByVal Original_intCounter As Global.System.Nullable(Of Short)) As Integer
            ' For each nullable original value, a present value sets the flag to 0 and sends the
            ' value. A missing one sets the flag to 1 and sends DBNull. For example,
            ' Original_FK_MemberID = Nothing gives slot 0 = 1 and slot 1 = DBNull, so only rows
            ' whose FK_MemberID IS NULL match. Every original value must equal what is stored or
            ' no row is deleted.
            If (Original_FK_MemberID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_FK_MemberID.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Original_FK_DepID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_FK_DepID.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            ' String is a reference type and can't be Nullable, so the null test here is Is
            ' Nothing rather than HasValue. Note the flag values are reversed in the branches
            ' compared with the numeric columns: 1 in the first branch, 0 in the Else.
            If (Original_tTarifCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_tTarifCode,String)
            End If
            If (Original_dServIn_ThisRec.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_dServIn_ThisRec.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Original_dServIn_PrevRec.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_dServIn_PrevRec.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Original_tToothNo_ThisRec Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_tToothNo_ThisRec,String)
            End If
            If (Original_tToothNo_PrevRec Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_tToothNo_PrevRec,String)
            End If
            If (Original_id_ThisRec.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_id_ThisRec.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_id_PrevRec.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_id_PrevRec.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_tParm1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_tParm1,String)
            End If
            If (Original_tParm2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_tParm2,String)
            End If
            If (Original_tParm3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_tParm3,String)
            End If
            If (Original_tParm8 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_tParm8,String)
            End If
            ' Original_id is a plain Long, so it is always sent and always compared. There is no
            ' way to pass a null id to this method.
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_id,Long)
            If (Original_intCounter.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_intCounter.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            ' The state is saved before any Open, so the Finally block can tell whether this
            ' method or the caller opened the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flags value, so the And keeps only the Open bit. The connection
            ' is opened whenever that bit is clear, not only when the state is exactly Closed.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery returns the number of rows deleted. That is 0 when no row still
                ' matches every original value. Unlike Adapter.Update, this raises no concurrency
                ' exception in that case, so the caller must check the count.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' The connection is closed only if it was Closed before the call. A caller who
                ' opened it first, for example to run several deletes in a row, finds it still
                ' open afterwards, even when the command throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal FK_MemberID As Global.System.Nullable(Of Long),  _
                    ByVal FK_DepID As Global.System.Nullable(Of Long),  _
                    ByVal tTarifCode As String,  _
                    ByVal dServIn_ThisRec As Global.System.Nullable(Of Date),  _
                    ByVal dServIn_PrevRec As Global.System.Nullable(Of Date),  _
                    ByVal tToothNo_ThisRec As String,  _
                    ByVal tToothNo_PrevRec As String,  _
                    ByVal id_ThisRec As Global.System.Nullable(Of Long),  _
                    ByVal id_PrevRec As Global.System.Nullable(Of Long),  _
                    ByVal tParm1 As String,  _
                    ByVal tParm2 As String,  _
                    ByVal tParm3 As String,  _
                    ByVal tParm8 As String,  _
                    ByVal tErrorCode As String,  _
                    ByVal intCounter As Global.System.Nullable(Of Short)) As Integer
            ' Each argument goes into the INSERT parameter at the same position as its column in
            ' the INSERT list. A missing Nullable value or a Nothing string is stored as NULL. No
            ' DataRow is involved, so no DataTable sees the new row.
            If (FK_MemberID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(FK_MemberID.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (FK_DepID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(FK_DepID.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (tTarifCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(tTarifCode,String)
            End If
            If (dServIn_ThisRec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(dServIn_ThisRec.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (dServIn_PrevRec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(dServIn_PrevRec.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (tToothNo_ThisRec Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(tToothNo_ThisRec,String)
            End If
            If (tToothNo_PrevRec Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(tToothNo_PrevRec,String)
            End If
            If (id_ThisRec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(id_ThisRec.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (id_PrevRec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(id_PrevRec.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (tParm1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(tParm1,String)
            End If
            If (tParm2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(tParm2,String)
            End If
            If (tParm3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(tParm3,String)
            End If
            If (tParm8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(tParm8,String)
            End If
            If (tErrorCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(tErrorCode,String)
            End If
            ' intCounter is a Short, so values outside the SmallInt range are rejected by the
            ' Short type itself before they reach the command.
            If (intCounter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(intCounter.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            ' Connection handling matches Delete: the connection is opened only if needed and
            ' closed again only if it was closed before the call.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows inserted, which is 1 when the INSERT succeeds. The id
                ' the database gives the new row is not returned.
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
        Public Overloads Overridable Function Update( _
                    ByVal FK_MemberID As Global.System.Nullable(Of Long),  _
                    ByVal FK_DepID As Global.System.Nullable(Of Long),  _
                    ByVal tTarifCode As String,  _
                    ByVal dServIn_ThisRec As Global.System.Nullable(Of Date),  _
                    ByVal dServIn_PrevRec As Global.System.Nullable(Of Date),  _
                    ByVal tToothNo_ThisRec As String,  _
                    ByVal tToothNo_PrevRec As String,  _
                    ByVal id_ThisRec As Global.System.Nullable(Of Long),  _
                    ByVal id_PrevRec As Global.System.Nullable(Of Long),  _
                    ByVal tParm1 As String,  _
                    ByVal tParm2 As String,  _
                    ByVal tParm3 As String,  _
                    ByVal tParm8 As String,  _
                    ByVal tErrorCode As String,  _
                    ByVal intCounter As Global.System.Nullable(Of Short),  _
                    ByVal Original_FK_MemberID As Global.System.Nullable(Of Long),  _
                    ByVal Original_FK_DepID As Global.System.Nullable(Of Long),  _
                    ByVal Original_tTarifCode As String,  _
                    ByVal Original_dServIn_ThisRec As Global.System.Nullable(Of Date),  _
                    ByVal Original_dServIn_PrevRec As Global.System.Nullable(Of Date),  _
                    ByVal Original_tToothNo_ThisRec As String,  _
                    ByVal Original_tToothNo_PrevRec As String,  _
                    ByVal Original_id_ThisRec As Global.System.Nullable(Of Long),  _
                    ByVal Original_id_PrevRec As Global.System.Nullable(Of Long),  _
                    ByVal Original_tParm1 As String,  _
                    ByVal Original_tParm2 As String,  _
                    ByVal Original_tParm3 As String,  _
                    ByVal Original_tParm8 As String,  _
                    ByVal Original_id As Long,  _
                    ByVal Original_intCounter As Global.System.Nullable(Of Short)) As Integer
            ' The first fifteen arguments are the new column values and go into slots 0 to 14.
            ' Nothing or a missing value writes NULL into that column, so a caller changing one
            ' column must pass the current values of all the others or they are overwritten.
            If (FK_MemberID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(FK_MemberID.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (FK_DepID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(FK_DepID.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (tTarifCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(tTarifCode,String)
            End If
            If (dServIn_ThisRec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(dServIn_ThisRec.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (dServIn_PrevRec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(dServIn_PrevRec.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (tToothNo_ThisRec Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(tToothNo_ThisRec,String)
            End If
            If (tToothNo_PrevRec Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(tToothNo_PrevRec,String)
            End If
            If (id_ThisRec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(id_ThisRec.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (id_PrevRec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(id_PrevRec.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (tParm1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(tParm1,String)
            End If
            If (tParm2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(tParm2,String)
            End If
            If (tParm3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(tParm3,String)
            End If
            If (tParm8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(tParm8,String)
            End If
            If (tErrorCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(tErrorCode,String)
            End If
            If (intCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(intCounter.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            ' The Original_ arguments fill slots 15 to 43 with the same flag-and-value pattern as
            ' Delete. For example, Original_FK_MemberID = 7 sets slot 15 to 0 and slot 16 to 7.
            ' The update affects rows only if every original value still matches the stored row.
            If (Original_FK_MemberID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_FK_MemberID.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_FK_DepID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_FK_DepID.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_tTarifCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_tTarifCode,String)
            End If
            If (Original_dServIn_ThisRec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_dServIn_ThisRec.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_dServIn_PrevRec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_dServIn_PrevRec.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_tToothNo_ThisRec Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_tToothNo_ThisRec,String)
            End If
            If (Original_tToothNo_PrevRec Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_tToothNo_PrevRec,String)
            End If
            If (Original_id_ThisRec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_id_ThisRec.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_id_PrevRec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_id_PrevRec.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_tParm1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_tParm1,String)
            End If
            If (Original_tParm2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_tParm2,String)
            End If
            If (Original_tParm3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_tParm3,String)
            End If
            If (Original_tParm8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_tParm8,String)
            End If
            ' Slot 41 is Original_id, compared directly with no flag. It keeps the UPDATE on the
            ' row with that id, and the SET list never changes id.
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_id,Long)
            If (Original_intCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_intCounter.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            ' The saved state lets the Finally block below leave a caller-opened connection open,
            ' just as Insert and Delete do.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows updated. That is 0 when another change altered the
                ' row since the original values were read, and no exception is raised in that
                ' case.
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery() As Integer
            ' Uses slot 1 of CommandCollection, the delete-all command, directly rather than going
            ' through the adapter. Reading CommandCollection builds both commands if they don't
            ' exist yet.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' Open bit test and restore-on-exit follow the same pattern as Delete, Insert and
            ' Update. The connection ends in the state it had before the call.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Returns the number of rows removed from the database table. Rows already loaded
                ' into any DataTable stay there until the next Fill with ClearBeforeFill set.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' returnValue is declared before the Try so it can be returned after the Finally block
            ' has restored the connection state.
            Return returnValue
        End Function
    End Class
    
End Namespace
