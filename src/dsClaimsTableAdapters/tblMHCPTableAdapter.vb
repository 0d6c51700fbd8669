' Reads and writes rows of the SQL Server table dbo.tblMHCP for the typed dsClaims data set,
' mapping its 32 columns one to one onto tblMHCPDataTable. tblMHCPTableAdapter holds one lazily
' built SqlDataAdapter, one SqlConnection and an array of two select commands, and all of them
' share the connection that the Connection property hands out. Fill, GetData, FillByPracticeNo and
' GetDataBy handle reads; each first points the adapter's SelectCommand at the right query.
' Changes are written in batch by the Update overloads that take rows, a table or the data set.
' They can also be written by the Insert, Update and Delete methods that take column values and
' run the adapter's commands directly.
Namespace dsClaimsTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class tblMHCPTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' InitAdapter builds this on first use, through the Adapter property. It holds the table
        ''' mapping and the insert, update and delete commands, and each read method swaps its
        ''' SelectCommand. Apart from InitAdapter and the Adapter getter, the class reaches it only
        ''' through Adapter, so the lazy build always happens before use.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' InitConnection creates this from the application setting when it is first read while
        ''' empty, or the Connection setter assigns it directly. Each command built in this class is
        ''' handed this same object, so opening it for one command opens it for the others too.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' Holds the two select queries. Index 0 reads the whole table and index 1 looks rows up by
        ''' practice number; InitCommandCollection builds both together on first access. The class
        ''' only ever assigns them to the adapter's SelectCommand, never to its insert, update or
        ''' delete slots.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        ''' <summary>
        ''' Only Fill and FillByPracticeNo read this. When it is True they empty the target table
        ''' before loading; when it is False the fetched rows are loaded into the table alongside
        ''' what it already holds. GetData and GetDataBy ignore it because they always fill a
        ''' freshly created table.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' Sets ClearBeforeFill to True, so a new instance replaces a table's contents on fill
        ''' unless the caller turns that off. The adapter, connection and commands are not built
        ''' here. They wait until first use, so creating an instance neither reads the connection
        ''' setting nor touches the database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Returns the shared SqlDataAdapter and calls InitAdapter the first time it is read.
        ''' InitAdapter reads Connection in turn, so if no connection was assigned earlier, this
        ''' first access also creates the default connection from settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        ''' <summary>
        ''' Friend, so that code in the same assembly can read or replace the connection that every
        ''' command here uses. The getter creates a default connection on first read. The setter
        ''' rebinds the adapter's three write commands and both select commands to the new object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Runs only while no connection exists. The setting is read at this moment, so
                ' changing the setting after the first access does not affect this instance.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
                ' The field is assigned before Adapter and CommandCollection are read below, and
                ' that order matters. If either one is still unbuilt, its Init method reads
                ' Me.Connection, which now returns the new value. So the lazy build does not first
                ' create a throwaway connection from settings.
                Me._connection = value
                ' Reading Adapter here forces InitAdapter if it has not run yet, so setting
                ' Connection also builds the whole adapter. InitAdapter assigns all three write
                ' commands, so once it has run, each of these null checks passes and each command
                ' is rebound.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks both entries of CommandCollection, which has length 2, and points each one
                ' at the new connection. Reading CommandCollection calls InitCommandCollection the
                ' first time. The CType changes nothing, because the array is already typed as
                ' SqlCommand.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        ''' <summary>
        ''' Protected, so a class deriving from this adapter can reach the select commands. It is
        ''' built lazily like Adapter. Index 0 selects every mapped column of every row; index 1
        ''' selects five columns for one practice number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' InitCommandCollection reads Connection. If Connection was assigned before this
                ' first access, both queries start out bound to that assigned object.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        ''' <summary>
        ''' Public switch consulted only by Fill and FillByPracticeNo. It has no effect on GetData,
        ''' GetDataBy or any of the write methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' Builds the adapter in two parts: a table mapping that names the target DataTable and its
        ''' columns, then the DELETE, INSERT and UPDATE commands with their parameters. Each
        ''' parameter names a source column and a row version, which lets Adapter.Update fill it
        ''' from a DataRow without help. The value-taking Insert, Update and Delete methods below
        ''' instead set the same parameters by position, so the order of the Parameters.Add calls
        ''' here defines the indexes those methods use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name a DataAdapter gives the first result set of a query. It is
            ' mapped to the data-set table tblMHCP, and the column mappings that follow use
            ' identical source and target names for all 32 columns.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblMHCP"
            ' Renaming a column means changing its mapping, the SQL text of the matching commands
            ' and the parameters' source columns together. Otherwise reads leave the renamed
            ' column empty and writes cannot find its value.
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("nGrpPracNo", "nGrpPracNo")
            tableMapping.ColumnMappings.Add("nPracNo", "nPracNo")
            tableMapping.ColumnMappings.Add("nPartnerNo", "nPartnerNo")
            tableMapping.ColumnMappings.Add("nSAMDONo", "nSAMDONo")
            tableMapping.ColumnMappings.Add("fk_Values_Dicipline", "fk_Values_Dicipline")
            tableMapping.ColumnMappings.Add("tTitle", "tTitle")
            tableMapping.ColumnMappings.Add("tInitials", "tInitials")
            tableMapping.ColumnMappings.Add("tPracticeName", "tPracticeName")
            tableMapping.ColumnMappings.Add("tSurname", "tSurname")
            tableMapping.ColumnMappings.Add("tLanguage", "tLanguage")
            tableMapping.ColumnMappings.Add("tID", "tID")
            tableMapping.ColumnMappings.Add("tIDType", "tIDType")
            tableMapping.ColumnMappings.Add("tCountry", "tCountry")
            tableMapping.ColumnMappings.Add("tProvince", "tProvince")
            tableMapping.ColumnMappings.Add("tPlanCode", "tPlanCode")
            tableMapping.ColumnMappings.Add("tPayMethod", "tPayMethod")
            tableMapping.ColumnMappings.Add("tBank", "tBank")
            tableMapping.ColumnMappings.Add("tBnkAccName", "tBnkAccName")
            tableMapping.ColumnMappings.Add("tBnkBranch", "tBnkBranch")
            tableMapping.ColumnMappings.Add("tBnkBranchCode", "tBnkBranchCode")
            tableMapping.ColumnMappings.Add("tBnkAccNo", "tBnkAccNo")
            tableMapping.ColumnMappings.Add("tBnkAccType", "tBnkAccType")
            tableMapping.ColumnMappings.Add("dRegStartDate", "dRegStartDate")
            tableMapping.ColumnMappings.Add("dRegEndDate", "dRegEndDate")
            tableMapping.ColumnMappings.Add("dSusStartDate", "dSusStartDate")
            ' DSusEndDate starts with a capital D, unlike the other date columns. It is spelled
            ' that way consistently in this mapping, in the SQL text, in the parameter names and
            ' in the method arguments.
            tableMapping.ColumnMappings.Add("DSusEndDate", "DSusEndDate")
            tableMapping.ColumnMappings.Add("tStatus", "tStatus")
            tableMapping.ColumnMappings.Add("tLUPUser", "tLUPUser")
            tableMapping.ColumnMappings.Add("tLUPDate", "tLUPDate")
            tableMapping.ColumnMappings.Add("FK_AddressID", "FK_AddressID")
            tableMapping.ColumnMappings.Add("tVATNo", "tVATNo")
            ' Fill and Update consult this mapping to match result-set columns and DataRow columns
            ' with the parameters' source columns.
            Me._adapter.TableMappings.Add(tableMapping)
            ' Adapter.Update uses this delete command for rows in Deleted state, and the Delete
            ' method below runs it directly. It removes the row with the given id only while the
            ' other compared columns still hold the values read earlier. A row that was changed
            ' elsewhere since it was loaded is therefore left in place.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Me.Connection creates the connection from settings if none was set yet. The insert
            ' and update commands below receive the same object, and the Connection setter
            ' replaces it on all three.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Each nullable column is matched by a pair: (@IsNull_x = 1 AND x IS NULL) OR (x =
            ' @Original_x). If the original nGrpPracNo was NULL, the command sends 1 and NULL, so
            ' only the IS NULL branch can match. If it was "A1", the command sends 0 and "A1", so
            ' only the equality branch can match. id and nPracNo are compared directly, with no
            ' null branch. The twelve columns sent as SqlDbType Text (nSAMDONo, tIDType, tCountry,
            ' tProvince, the six bank fields, tLUPUser, tVATNo) take no part in the match.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[tblMHCP] WHERE (([id] = @Original_id) AND ((@IsNull_nGrpPracNo " & _
                "= 1 AND [nGrpPracNo] IS NULL) OR ([nGrpPracNo] = @Original_nGrpPracNo)) AND ([nP" & _
                "racNo] = @Original_nPracNo) AND ((@IsNull_nPartnerNo = 1 AND [nPartnerNo] IS NUL" & _
                "L) OR ([nPartnerNo] = @Original_nPartnerNo)) AND ((@IsNull_fk_Values_Dicipline = " & _
                "1 AND [fk_Values_Dicipline] IS NULL) OR ([fk_Values_Dicipline] = @Original_fk_Va" & _
                "lues_Dicipline)) AND ((@IsNull_tTitle = 1 AND [tTitle] IS NULL) OR ([tTitle] = @" & _
                "Original_tTitle)) AND ((@IsNull_tInitials = 1 AND [tInitials] IS NULL) OR ([tIni" & _
                "tials] = @Original_tInitials)) AND ((@IsNull_tPracticeName = 1 AND [tPracticeNam" & _
                "e] IS NULL) OR ([tPracticeName] = @Original_tPracticeName)) AND ((@IsNull_tSurna" & _
                "me = 1 AND [tSurname] IS NULL) OR ([tSurname] = @Original_tSurname)) AND ((@IsNu" & _
                "ll_tLanguage = 1 AND [tLanguage] IS NULL) OR ([tLanguage] = @Original_tLanguage)" & _
                ") AND ((@IsNull_tID = 1 AND [tID] IS NULL) OR ([tID] = @Original_tID)) AND ((@IsN" & _
                "ull_tPlanCode = 1 AND [tPlanCode] IS NULL) OR ([tPlanCode] = @Original_tPlanCode" & _
                ")) AND ((@IsNull_tPayMethod = 1 AND [tPayMethod] IS NULL) OR ([tPayMethod] = @Or" & _
                "iginal_tPayMethod)) AND ((@IsNull_dRegStartDate = 1 AND [dRegStartDate] IS NULL)" & _
                " OR ([dRegStartDate] = @Original_dRegStartDate)) AND ((@IsNull_dRegEndDate = 1 A" & _
                "ND [dRegEndDate] IS NULL) OR ([dRegEndDate] = @Original_dRegEndDate)) AND ((@IsN" & _
                "ull_dSusStartDate = 1 AND [dSusStartDate] IS NULL) OR ([dSusStartDate] = @Origin" & _
                "al_dSusStartDate)) AND ((@IsNull_DSusEndDate = 1 AND [DSusEndDate] IS NULL) OR (" & _
                "[DSusEndDate] = @Original_DSusEndDate)) AND ((@IsNull_tStatus = 1 AND [tStatus] " & _
                "IS NULL) OR ([tStatus] = @Original_tStatus)) AND ((@IsNull_tLUPDate = 1 AND [tLU" & _
                "PDate] IS NULL) OR ([tLUPDate] = @Original_tLUPDate)) AND ((@IsNull_FK_AddressID" & _
                " = 1 AND [FK_AddressID] IS NULL) OR ([FK_AddressID] = @Original_FK_AddressID)))"
            ' CommandType Text makes SqlClient run the string as a SQL batch rather than treat it
            ' as a stored-procedure name.
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameter 0 of the delete command. The arguments after the name are type, size 0,
            ' direction, precision, scale, source column, row version, the null-mapping flag, an
            ' initial value of Nothing and three empty XML schema fields. Because the row version
            ' is Original, Adapter.Update reads the value the row had when it was loaded, not its
            ' edited value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Because the null-mapping flag is True, Adapter.Update sets this Int parameter to 1
            ' when the row's original nGrpPracNo is null and to 0 otherwise. That value drives the
            ' IS NULL branch of the WHERE clause. The value-taking Delete method sets the same 1
            ' or 0 itself.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nGrpPracNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nGrpPracNo", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' The value half of the pair, sent as NVarChar. When the flag above is 1, this carries
            ' NULL and its equality branch cannot match.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nGrpPracNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nGrpPracNo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' nPracNo has no IsNull partner, which fits the plain equality for nPracNo in the
            ' WHERE clause. A null original practice number could never match, and the Delete
            ' method rejects it with ArgumentNullException before anything is sent.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nPracNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPracNo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nPartnerNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPartnerNo", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nPartnerNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPartnerNo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fk_Values_Dicipline", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fk_Values_Dicipline", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' fk_Values_Dicipline is sent as VarChar, while most of its string neighbours are
            ' NVarChar. The insert and update commands use VarChar for it as well, so a type
            ' change has to be made in all three places.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fk_Values_Dicipline", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fk_Values_Dicipline", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tTitle", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tTitle", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tTitle", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tTitle", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tInitials", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tInitials", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tInitials", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tInitials", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tPracticeName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPracticeName", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tPracticeName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPracticeName", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tSurname", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tSurname", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tSurname", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tSurname", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tLanguage", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLanguage", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tLanguage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLanguage", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tID", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tPlanCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPlanCode", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tPlanCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPlanCode", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tPayMethod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPayMethod", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' tPayMethod is NChar, a fixed-length type. SQL Server ignores trailing spaces when
            ' comparing strings with "=", so a space-padded stored value still matches an unpadded
            ' original value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tPayMethod", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPayMethod", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dRegStartDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dRegStartDate", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dRegStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dRegStartDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dRegEndDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dRegEndDate", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dRegEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dRegEndDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dSusStartDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dSusStartDate", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dSusStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dSusStartDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DSusEndDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DSusEndDate", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DSusEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DSusEndDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStatus", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tStatus", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStatus", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tLUPDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLUPDate", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tLUPDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLUPDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_FK_AddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FK_AddressID", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' FK_AddressID is BigInt, the same type as id. The value-taking methods below pass it
            ' as Nullable(Of Long), so Nothing can stand for a NULL column.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FK_AddressID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FK_AddressID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Adapter.Update uses this insert command for rows in Added state, and the Insert
            ' method runs it directly. It writes 31 columns, leaving out id, and then runs a
            ' SELECT in the same batch to read the new row back.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' SCOPE_IDENTITY() returns the last identity value produced in the current scope, so
            ' the trailing SELECT returns the row this INSERT created, provided id is an identity
            ' column. When the command runs through Adapter.Update, the returned row is copied
            ' back into the DataRow, which is how an added row gets its database id. ChrW(13) &
            ' ChrW(10) is a CR LF pair that separates the two statements.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[tblMHCP] ([nGrpPracNo], [nPracNo], [nPartnerNo], [nSAMDONo], [" & _
                "fk_Values_Dicipline], [tTitle], [tInitials], [tPracticeName], [tSurname], [tLang" & _
                "uage], [tID], [tIDType], [tCountry], [tProvince], [tPlanCode], [tPayMethod], [tB" & _
                "ank], [tBnkAccName], [tBnkBranch], [tBnkBranchCode], [tBnkAccNo], [tBnkAccType], " & _
                "[dRegStartDate], [dRegEndDate], [dSusStartDate], [DSusEndDate], [tStatus], [tLUP" & _
                "User], [tLUPDate], [FK_AddressID], [tVATNo]) VALUES (@nGrpPracNo, @nPracNo, @nPa" & _
                "rtnerNo, @nSAMDONo, @fk_Values_Dicipline, @tTitle, @tInitials, @tPracticeName, @" & _
                "tSurname, @tLanguage, @tID, @tIDType, @tCountry, @tProvince, @tPlanCode, @tPayMe" & _
                "thod, @tBank, @tBnkAccName, @tBnkBranch, @tBnkBranchCode, @tBnkAccNo, @tBnkAccTy" & _
                "pe, @dRegStartDate, @dRegEndDate, @dSusStartDate, @DSusEndDate, @tStatus, @tLUPU" & _
                "ser, @tLUPDate, @FK_AddressID, @tVATNo);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT id, nGrpPracNo, nPracNo, nPart" & _
                "nerNo, nSAMDONo, fk_Values_Dicipline, tTitle, tInitials, tPracticeName, tSurname," & _
                " tLanguage, tID, tIDType, tCountry, tProvince, tPlanCode, tPayMethod, tBank, tBn" & _
                "kAccName, tBnkBranch, tBnkBranchCode, tBnkAccNo, tBnkAccType, dRegStartDate, dReg" & _
                "EndDate, dSusStartDate, DSusEndDate, tStatus, tLUPUser, tLUPDate, FK_AddressID, t" & _
                "VATNo FROM tblMHCP WHERE (id = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters use the Current row version and no null mapping, so they carry the
            ' row's present values. Their indexes, 0 to 30, follow the column order of the INSERT
            ' list, and the Insert method relies on that order.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nGrpPracNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nGrpPracNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nPracNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPracNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nPartnerNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPartnerNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Text parameters such as this one send strings as SQL Server's text type. These are
            ' the same twelve columns that the update and delete commands leave out of their WHERE
            ' clause.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nSAMDONo", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nSAMDONo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fk_Values_Dicipline", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fk_Values_Dicipline", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tTitle", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tTitle", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tInitials", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tInitials", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tPracticeName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPracticeName", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tSurname", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tSurname", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tLanguage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLanguage", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tIDType", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tIDType", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tCountry", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tCountry", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tProvince", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tProvince", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tPlanCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPlanCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tPayMethod", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPayMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBank", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBank", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBnkAccName", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBnkAccName", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBnkBranch", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBnkBranch", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBnkBranchCode", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBnkBranchCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBnkAccNo", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBnkAccNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBnkAccType", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBnkAccType", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dRegStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dRegStartDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dRegEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dRegEndDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dSusStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dSusStartDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DSusEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DSusEndDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tStatus", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStatus", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tLUPUser", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLUPUser", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tLUPDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLUPDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FK_AddressID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FK_AddressID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tVATNo", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tVATNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Adapter.Update uses this update command for rows in Modified state, and the
            ' value-taking Update methods run it directly. It sets 31 columns to their current
            ' values, matches the row with the same optimistic WHERE clause as the delete command,
            ' and then reads the row back.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The trailing SELECT finds the row by @id, a separate parameter from @Original_id
            ' that is taken from the row's Current id. id is not in the SET list, so the UPDATE
            ' itself never changes the key; @id only chooses which row the refresh reads.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[tblMHCP] SET [nGrpPracNo] = @nGrpPracNo, [nPracNo] = @nPracNo, [nPa" & _
                "rtnerNo] = @nPartnerNo, [nSAMDONo] = @nSAMDONo, [fk_Values_Dicipline] = @fk_Valu" & _
                "es_Dicipline, [tTitle] = @tTitle, [tInitials] = @tInitials, [tPracticeName] = @tP" & _
                "racticeName, [tSurname] = @tSurname, [tLanguage] = @tLanguage, [tID] = @tID, [tI" & _
                "DType] = @tIDType, [tCountry] = @tCountry, [tProvince] = @tProvince, [tPlanCode]" & _
                " = @tPlanCode, [tPayMethod] = @tPayMethod, [tBank] = @tBank, [tBnkAccName] = @tBn" & _
                "kAccName, [tBnkBranch] = @tBnkBranch, [tBnkBranchCode] = @tBnkBranchCode, [tBnkAc" & _
                "cNo] = @tBnkAccNo, [tBnkAccType] = @tBnkAccType, [dRegStartDate] = @dRegStartDat" & _
                "e, [dRegEndDate] = @dRegEndDate, [dSusStartDate] = @dSusStartDate, [DSusEndDate] " & _
                "= @DSusEndDate, [tStatus] = @tStatus, [tLUPUser] = @tLUPUser, [tLUPDate] = @tLUPD" & _
                "ate, [FK_AddressID] = @FK_AddressID, [tVATNo] = @tVATNo WHERE (([id] = @Original" & _
                "_id) AND ((@IsNull_nGrpPracNo = 1 AND [nGrpPracNo] IS NULL) OR ([nGrpPracNo] = @O" & _
                "riginal_nGrpPracNo)) AND ([nPracNo] = @Original_nPracNo) AND ((@IsNull_nPartnerNo" & _
                " = 1 AND [nPartnerNo] IS NULL) OR ([nPartnerNo] = @Original_nPartnerNo)) AND ((@I" & _
                "sNull_fk_Values_Dicipline = 1 AND [fk_Values_Dicipline] IS NULL) OR ([fk_Values_" & _
                "Dicipline] = @Original_fk_Values_Dicipline)) AND ((@IsNull_tTitle = 1 AND [tTitl" & _
                "e] IS NULL) OR ([tTitle] = @Original_tTitle)) AND ((@IsNull_tInitials = 1 AND [tI" & _
                "nitials] IS NULL) OR ([tInitials] = @Original_tInitials)) AND ((@IsNull_tPracticeN" & _
                "ame = 1 AND [tPracticeName] IS NULL) OR ([tPracticeName] = @Original_tPracticeNam" & _
                "e)) AND ((@IsNull_tSurname = 1 AND [tSurname] IS NULL) OR ([tSurname] = @Original" & _
                "_tSurname)) AND ((@IsNull_tLanguage = 1 AND [tLanguage] IS NULL) OR ([tLanguage] " & _
                "= @Original_tLanguage)) AND ((@IsNull_tID = 1 AND [tID] IS NULL) OR ([tID] = @Ori" & _
                "ginal_tID)) AND ((@IsNull_tPlanCode = 1 AND [tPlanCode] IS NULL) OR ([tPlanCode] " & _
                "= @Original_tPlanCode)) AND ((@IsNull_tPayMethod = 1 AND [tPayMethod] IS NULL) O" & _
                "R ([tPayMethod] = @Original_tPayMethod)) AND ((@IsNull_dRegStartDate = 1 AND [dR" & _
                "egStartDate] IS NULL) OR ([dRegStartDate] = @Original_dRegStartDate)) AND ((@IsNu" & _
                "ll_dRegEndDate = 1 AND [dRegEndDate] IS NULL) OR ([dRegEndDate] = @Original_dReg" & _
                "EndDate)) AND ((@IsNull_dSusStartDate = 1 AND [dSusStartDate] IS NULL) OR ([dSusS" & _
                "tartDate] = @Original_dSusStartDate)) AND ((@IsNull_DSusEndDate = 1 AND [DSusEnd" & _
                "Date] IS NULL) OR ([DSusEndDate] = @Original_DSusEndDate)) AND ((@IsNull_tStatus " & _
                "= 1 AND [tStatus] IS NULL) OR ([tStatus] = @Original_tStatus)) AND ((@IsNull_tLUP" & _
                "Date = 1 AND [tLUPDate] IS NULL) OR ([tLUPDate] = @Original_tLUPDate)) AND ((@IsN" & _
                "ull_FK_AddressID = 1 AND [FK_AddressID] IS NULL) OR ([FK_AddressID] = @Original_F" & _
                "K_AddressID)));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT id, nGrpPracNo, nPracNo, nPartnerNo, nSAMD" & _
                "ONo, fk_Values_Dicipline, tTitle, tInitials, tPracticeName, tSurname, tLanguage, " & _
                "tID, tIDType, tCountry, tProvince, tPlanCode, tPayMethod, tBank, tBnkAccName, tBn" & _
                "kBranch, tBnkBranchCode, tBnkAccNo, tBnkAccType, dRegStartDate, dRegEndDate, dSus" & _
                "StartDate, DSusEndDate, tStatus, tLUPUser, tLUPDate, FK_AddressID, tVATNo FROM tb" & _
                "lMHCP WHERE (id = @id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameters 0 to 30 hold the new values in the order of the SET list, which is also
            ' the order of the INSERT list. Index n here therefore matches index n in the insert
            ' command.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nGrpPracNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nGrpPracNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nPracNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPracNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nPartnerNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPartnerNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nSAMDONo", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nSAMDONo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fk_Values_Dicipline", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fk_Values_Dicipline", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tTitle", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tTitle", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tInitials", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tInitials", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tPracticeName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPracticeName", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tSurname", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tSurname", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tLanguage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLanguage", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tIDType", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tIDType", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tCountry", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tCountry", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tProvince", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tProvince", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tPlanCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPlanCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tPayMethod", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPayMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBank", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBank", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBnkAccName", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBnkAccName", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBnkBranch", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBnkBranch", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBnkBranchCode", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBnkBranchCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBnkAccNo", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBnkAccNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBnkAccType", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tBnkAccType", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dRegStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dRegStartDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dRegEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dRegEndDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dSusStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dSusStartDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DSusEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DSusEndDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tStatus", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStatus", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tLUPUser", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLUPUser", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tLUPDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLUPDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FK_AddressID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FK_AddressID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tVATNo", Global.System.Data.SqlDbType.[Text], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tVATNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Parameters 31 to 68 repeat the delete command's WHERE-clause parameters, shifted up
            ' by 31. Original_id is at 31, the nGrpPracNo pair at 32 and 33, nPracNo alone at 34,
            ' and so on up to the FK_AddressID pair at 67 and 68.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' As in the delete command, the True null-mapping flag lets Adapter.Update supply 1 or
            ' 0 from the row's original value, so a DataRow-driven update needs no manual flag
            ' handling.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nGrpPracNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nGrpPracNo", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nGrpPracNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nGrpPracNo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nPracNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPracNo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nPartnerNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPartnerNo", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nPartnerNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nPartnerNo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fk_Values_Dicipline", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fk_Values_Dicipline", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fk_Values_Dicipline", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fk_Values_Dicipline", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tTitle", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tTitle", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tTitle", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tTitle", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tInitials", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tInitials", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tInitials", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tInitials", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tPracticeName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPracticeName", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tPracticeName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPracticeName", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tSurname", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tSurname", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tSurname", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tSurname", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tLanguage", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLanguage", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tLanguage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLanguage", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tID", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tPlanCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPlanCode", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tPlanCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPlanCode", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tPayMethod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPayMethod", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tPayMethod", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tPayMethod", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dRegStartDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dRegStartDate", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dRegStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dRegStartDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dRegEndDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dRegEndDate", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dRegEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dRegEndDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dSusStartDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dSusStartDate", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dSusStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dSusStartDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DSusEndDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DSusEndDate", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DSusEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DSusEndDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStatus", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tStatus", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tStatus", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tLUPDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLUPDate", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tLUPDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tLUPDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_FK_AddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FK_AddressID", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FK_AddressID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FK_AddressID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Index 69, the last of the 70 parameters. It is the only parameter in the adapter
            ' with an explicit size, 8 bytes to match BigInt. It reads the row's Current id for
            ' the refresh SELECT.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        ''' <summary>
        ''' Creates the connection object without opening it. Opening is left to the callers:
        ''' Adapter.Fill and Adapter.Update open a closed connection and close it again themselves,
        ''' and the Insert, Update and Delete methods below do the same explicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string comes from the application setting conRENVATRO. It is only read
            ' when the connection is first needed, and the connection is not opened here.
            Me._connection.ConnectionString = Global.RenvaTro.My.MySettings.Default.conRENVATRO
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitCommandCollection()
            ' New SqlCommand(1) {} declares an upper bound of 1, which gives two slots, index 0
            ' and index 1.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            ' Query 0 has no WHERE clause and lists the same 32 columns as the table mapping, so
            ' Fill and GetData load the whole table.
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Each select command takes the connection when it is built. A later Connection
            ' assignment reaches it through the setter's loop.
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, nGrpPracNo, nPracNo, nPartnerNo, nSAMDONo, fk_Values_Dicipline, tTitle" & _
                ", tInitials, tPracticeName, tSurname, tLanguage, tID, tIDType, tCountry, tProvin" & _
                "ce, tPlanCode, tPayMethod, tBank, tBnkAccName, tBnkBranch, tBnkBranchCode, tBnkA" & _
                "ccNo, tBnkAccType, dRegStartDate, dRegEndDate, dSusStartDate, DSusEndDate, tStat" & _
                "us, tLUPUser, tLUPDate, FK_AddressID, tVATNo FROM dbo.tblMHCP"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Query 1 returns only nPracNo, tSurname, tTitle, tInitials and FK_Values_Dicipline
            ' for rows whose nPracNo equals @PracNo. FillByPracticeNo and GetDataBy do not load
            ' the data table's other columns.
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' The ChrW(13) & ChrW(10) pairs only break the SQL text into lines and do not change
            ' the query. The column is written FK_Values_Dicipline here, in a different case from
            ' the fk_Values_Dicipline used in the table mapping.
            Me._commandCollection(1).CommandText = "SELECT nPracNo, tSurname, tTitle, tInitials, FK_Values_Dicipline" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM   tblMHCP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE (nPracNo = @PracNo)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' The lookup parameter is NVarChar with size 7. Its source column and Current version
            ' would matter only if an adapter filled it from a row; the methods here set its value
            ' directly.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PracNo", Global.System.Data.SqlDbType.NVarChar, 7, Global.System.Data.ParameterDirection.Input, 0, 0, "nPracNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        ''' <summary>
        ''' Loads every row of tblMHCP into the caller's table and returns the count that
        ''' Adapter.Fill reports for rows added to or refreshed in that table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClaims.tblMHCPDataTable) As Integer
            ' The one adapter serves both queries, so every read method sets SelectCommand first.
            ' Whichever read ran last leaves its command in place.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' The table is cleared before the query runs. If the query then throws, for example
            ' because the connection cannot be opened, the caller's table is left empty.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Adapter.Fill opens the connection if it is closed and closes it again afterwards. A
            ' connection the caller already opened stays open.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' Returns a new tblMHCPDataTable holding every row. ClearBeforeFill does not apply because
        ''' the table starts empty, and the row count from Fill is discarded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As dsClaims.tblMHCPDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsClaims.tblMHCPDataTable = New dsClaims.tblMHCPDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads the rows whose nPracNo equals PracNo into the caller's table and returns the row
        ''' count. For example, PracNo "1234567" with one matching row returns 1. With no match it
        ''' returns 0, and if ClearBeforeFill is True the table is left empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillByPracticeNo(ByVal dataTable As dsClaims.tblMHCPDataTable, ByVal PracNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' Nothing is rejected with ArgumentNullException before the table is touched, although
            ' SelectCommand has already been switched to query 1. An empty string is not rejected;
            ' it is sent and matches only rows whose nPracNo is empty.
            If (PracNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PracNo")
            Else
                ' Parameters(0) is @PracNo, the only parameter of query 1. The CType changes
                ' nothing because PracNo is already a String.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PracNo, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Like Fill, the adapter opens and closes the connection here unless it was already
            ' open.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' Runs the same query with the same null check as FillByPracticeNo, but returns a fresh
        ''' table. Only the five selected columns are populated in its rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDataBy(ByVal PracNo As String) As dsClaims.tblMHCPDataTable
            ' SelectCommand is switched before the null check, so a failed call still leaves query
            ' 1 in place for the next Adapter.Fill.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (PracNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PracNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PracNo, String)
            End If
            Dim dataTable As dsClaims.tblMHCPDataTable = New dsClaims.tblMHCPDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Sends the table's pending changes: rows in Added, Modified and Deleted state go through
        ''' the insert, update and delete commands built in InitAdapter. The result is the number of
        ''' rows the adapter reports as updated. When an update or delete changes no row because a
        ''' compared column no longer matches, the adapter raises DBConcurrencyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As dsClaims.tblMHCPDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Takes the table named tblMHCP from the data set and sends its changes in the same way.
        ''' The data set's other tables are not touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As dsClaims) As Integer
            Return Me.Adapter.Update(dataSet, "tblMHCP")
        End Function

        ''' <summary>
        ''' Wraps the single row in a one-element array and sends it through the array form of
        ''' Adapter.Update. A row in Unchanged state is skipped, and the call then returns 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        ''' <summary>
        ''' Sends only the listed rows, each through the command that matches its row state. Rows in
        ''' Unchanged state are skipped and not counted in the result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        ''' <summary>
        ''' Deletes one row by id and its original values without needing a DataRow. It returns the
        ''' count from ExecuteNonQuery: the number of rows removed, or 0 when the id is unknown or a
        ''' compared column has changed. Unlike Adapter.Update, a 0 here raises no exception, so the
        ''' caller has to check the result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_id As Long, _
                    ByVal Original_nGrpPracNo As String, _
                    ByVal Original_nPracNo As String, _
                    ByVal Original_nPartnerNo As String, _
                    ByVal Original_fk_Values_Dicipline As String, _
                    ByVal Original_tTitle As String, _
                    ByVal Original_tInitials As String, _
                    ByVal Original_tPracticeName As String, _
                    ByVal Original_tSurname As String, _
                    ByVal Original_tLanguage As String, _
                    ByVal Original_tID As String, _
                    ByVal Original_tPlanCode As String, _
                    ByVal Original_tPayMethod As String, _
                    ByVal Original_dRegStartDate As Global.System.Nullable(Of Date), _
                    ByVal Original_dRegEndDate As Global.System.Nullable(Of Date), _
                    ByVal Original_dSusStartDate As Global.System.Nullable(Of Date), _
                    ByVal Original_DSusEndDate As Global.System.Nullable(Of Date), _
                    ByVal Original_tStatus As String, _
                    ByVal Original_tLUPDate As Global.System.Nullable(Of Date), _
                    ByVal Original_FK_AddressID As Global.System.Nullable(Of Long)) As Integer
            ' Index 0 is @Original_id. id has no null pair because a Long argument cannot be
            ' Nothing.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id, Long)
            ' Every nullable string follows one pattern. Nothing sets the flag to 1 and the value
            ' to DBNull; anything else sets the flag to 0 and the value to the string. For
            ' example, Original_nGrpPracNo "G12" sends 0 and "G12", so the row needs nGrpPracNo =
            ' 'G12'. Nothing sends 1 and DBNull, so the row needs nGrpPracNo IS NULL. An empty
            ' string counts as a value, not as null.
            If (Original_nGrpPracNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_nGrpPracNo, String)
            End If
            ' The check is needed because the WHERE clause compares nPracNo without a null branch.
            ' The exception comes before the connection is opened, so nothing reaches the
            ' database. Parameters 0 to 2 keep the values just written.
            If (Original_nPracNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_nPracNo")
            Else
                ' Index 3, the only single parameter between the pairs, which is why the next pair
                ' starts at 4.
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_nPracNo, String)
            End If
            If (Original_nPartnerNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_nPartnerNo, String)
            End If
            If (Original_fk_Values_Dicipline Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_fk_Values_Dicipline, String)
            End If
            If (Original_tTitle Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_tTitle, String)
            End If
            If (Original_tInitials Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_tInitials, String)
            End If
            If (Original_tPracticeName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_tPracticeName, String)
            End If
            If (Original_tSurname Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_tSurname, String)
            End If
            If (Original_tLanguage Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_tLanguage, String)
            End If
            If (Original_tID Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_tID, String)
            End If
            If (Original_tPlanCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_tPlanCode, String)
            End If
            If (Original_tPayMethod Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_tPayMethod, String)
            End If
            ' Nullable dates test HasValue, so their branches run in the opposite order from the
            ' strings but give the same result. A value sends 0 and the date; no value sends 1 and
            ' DBNull.
            If (Original_dRegStartDate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_dRegStartDate.Value, Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Original_dRegEndDate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_dRegEndDate.Value, Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_dSusStartDate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_dSusStartDate.Value, Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Original_DSusEndDate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_DSusEndDate.Value, Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Original_tStatus Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_tStatus, String)
            End If
            If (Original_tLUPDate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_tLUPDate.Value, Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            ' Last pair, at indexes 36 and 37. That makes 38 parameters in all, the number added
            ' to DeleteCommand in InitAdapter.
            If (Original_FK_AddressID.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_FK_AddressID.Value, Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            ' The state is saved before opening so that the Finally block can restore it. A
            ' connection the caller already opened stays open afterwards, and one that was closed
            ' is closed again.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' The mask tests the Open flag of ConnectionState. A closed connection has state 0,
            ' and 0 And 1 is 0, which differs from Open (1), so Open() is called. An open
            ' connection gives 1 And 1 = 1 and is left alone.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                ' ExecuteNonQuery returns the number of rows the DELETE removed. An id that no
                ' longer exists yields 0, not an error.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                ' Returning from inside Try still runs the Finally block before the value leaves
                ' the method.
                Return returnValue
            Finally
                ' Runs whether the statement succeeded or threw, so a connection opened here is
                ' not left open after a failing DELETE.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Inserts one row from 31 column values and returns the count from ExecuteNonQuery,
        ''' normally 1. The batch's trailing SELECT row is not handed back, so this method does not
        ''' give the caller the new id. Adapter-based Update with a DataRow copies it back into the
        ''' row instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert( _
                    ByVal nGrpPracNo As String, _
                    ByVal nPracNo As String, _
                    ByVal nPartnerNo As String, _
                    ByVal nSAMDONo As String, _
                    ByVal fk_Values_Dicipline As String, _
                    ByVal tTitle As String, _
                    ByVal tInitials As String, _
                    ByVal tPracticeName As String, _
                    ByVal tSurname As String, _
                    ByVal tLanguage As String, _
                    ByVal tID As String, _
                    ByVal tIDType As String, _
                    ByVal tCountry As String, _
                    ByVal tProvince As String, _
                    ByVal tPlanCode As String, _
                    ByVal tPayMethod As String, _
                    ByVal tBank As String, _
                    ByVal tBnkAccName As String, _
                    ByVal tBnkBranch As String, _
                    ByVal tBnkBranchCode As String, _
                    ByVal tBnkAccNo As String, _
                    ByVal tBnkAccType As String, _
                    ByVal dRegStartDate As Global.System.Nullable(Of Date), _
                    ByVal dRegEndDate As Global.System.Nullable(Of Date), _
                    ByVal dSusStartDate As Global.System.Nullable(Of Date), _
                    ByVal DSusEndDate As Global.System.Nullable(Of Date), _
                    ByVal tStatus As String, _
                    ByVal tLUPUser As String, _
                    ByVal tLUPDate As Global.System.Nullable(Of Date), _
                    ByVal FK_AddressID As Global.System.Nullable(Of Long), _
                    ByVal tVATNo As String) As Integer
            ' Each optional string turns Nothing into DBNull, which stores SQL NULL. An empty
            ' string is stored as an empty string, not as NULL.
            If (nGrpPracNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(nGrpPracNo, String)
            End If
            ' nPracNo is the one required argument. A null value throws before anything is sent,
            ' and parameter 0 keeps the value just written.
            If (nPracNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nPracNo")
            Else
                ' Index 1 matches the position of nPracNo in the INSERT column list.
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(nPracNo, String)
            End If
            If (nPartnerNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(nPartnerNo, String)
            End If
            If (nSAMDONo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(nSAMDONo, String)
            End If
            If (fk_Values_Dicipline Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(fk_Values_Dicipline, String)
            End If
            If (tTitle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(tTitle, String)
            End If
            If (tInitials Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(tInitials, String)
            End If
            If (tPracticeName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(tPracticeName, String)
            End If
            If (tSurname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(tSurname, String)
            End If
            If (tLanguage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(tLanguage, String)
            End If
            If (tID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(tID, String)
            End If
            If (tIDType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(tIDType, String)
            End If
            If (tCountry Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(tCountry, String)
            End If
            If (tProvince Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(tProvince, String)
            End If
            If (tPlanCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(tPlanCode, String)
            End If
            If (tPayMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(tPayMethod, String)
            End If
            If (tBank Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(tBank, String)
            End If
            If (tBnkAccName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(tBnkAccName, String)
            End If
            If (tBnkBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(tBnkBranch, String)
            End If
            If (tBnkBranchCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(tBnkBranchCode, String)
            End If
            If (tBnkAccNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(tBnkAccNo, String)
            End If
            If (tBnkAccType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(tBnkAccType, String)
            End If
            ' A date without a value becomes DBNull. A supplied Date is sent as SQL DateTime, so a
            ' value below that type's range, such as Date.MinValue, fails when the command runs.
            If (dRegStartDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(dRegStartDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (dRegEndDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(dRegEndDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (dSusStartDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(dSusStartDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DSusEndDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DSusEndDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (tStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(tStatus, String)
            End If
            If (tLUPUser Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(tLUPUser, String)
            End If
            If (tLUPDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(tLUPDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            ' FK_AddressID is sent as BigInt when present. Without a value, the column is stored
            ' as NULL.
            If (FK_AddressID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(FK_AddressID.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (tVATNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(tVATNo, String)
            End If
            ' Opens and restores the connection the same way Delete does, here on the insert
            ' command's connection, which is the shared one.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                ' The count covers only the INSERT. The SELECT that follows changes no rows and
                ' does not add to it.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Overwrites one row with 31 new values while its id and original values still match, and
        ''' returns the number of rows updated. It returns 0 if the row was deleted or a compared
        ''' column changed in between. Parameters 0 to 30 come from the first 31 arguments, 31 to 68
        ''' from the Original_ arguments, and 69 from id, which only steers the refresh SELECT.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update( _
                    ByVal nGrpPracNo As String, _
                    ByVal nPracNo As String, _
                    ByVal nPartnerNo As String, _
                    ByVal nSAMDONo As String, _
                    ByVal fk_Values_Dicipline As String, _
                    ByVal tTitle As String, _
                    ByVal tInitials As String, _
                    ByVal tPracticeName As String, _
                    ByVal tSurname As String, _
                    ByVal tLanguage As String, _
                    ByVal tID As String, _
                    ByVal tIDType As String, _
                    ByVal tCountry As String, _
                    ByVal tProvince As String, _
                    ByVal tPlanCode As String, _
                    ByVal tPayMethod As String, _
                    ByVal tBank As String, _
                    ByVal tBnkAccName As String, _
                    ByVal tBnkBranch As String, _
                    ByVal tBnkBranchCode As String, _
                    ByVal tBnkAccNo As String, _
                    ByVal tBnkAccType As String, _
                    ByVal dRegStartDate As Global.System.Nullable(Of Date), _
                    ByVal dRegEndDate As Global.System.Nullable(Of Date), _
                    ByVal dSusStartDate As Global.System.Nullable(Of Date), _
                    ByVal DSusEndDate As Global.System.Nullable(Of Date), _
                    ByVal tStatus As String, _
                    ByVal tLUPUser As String, _
                    ByVal tLUPDate As Global.System.Nullable(Of Date), _
                    ByVal FK_AddressID As Global.System.Nullable(Of Long), _
                    ByVal tVATNo As String, _
                    ByVal Original_id As Long, _
                    ByVal Original_nGrpPracNo As String, _
                    ByVal Original_nPracNo As String, _
                    ByVal Original_nPartnerNo As String, _
                    ByVal Original_fk_Values_Dicipline As String, _
                    ByVal Original_tTitle As String, _
                    ByVal Original_tInitials As String, _
                    ByVal Original_tPracticeName As String, _
                    ByVal Original_tSurname As String, _
                    ByVal Original_tLanguage As String, _
                    ByVal Original_tID As String, _
                    ByVal Original_tPlanCode As String, _
                    ByVal Original_tPayMethod As String, _
                    ByVal Original_dRegStartDate As Global.System.Nullable(Of Date), _
                    ByVal Original_dRegEndDate As Global.System.Nullable(Of Date), _
                    ByVal Original_dSusStartDate As Global.System.Nullable(Of Date), _
                    ByVal Original_DSusEndDate As Global.System.Nullable(Of Date), _
                    ByVal Original_tStatus As String, _
                    ByVal Original_tLUPDate As Global.System.Nullable(Of Date), _
                    ByVal Original_FK_AddressID As Global.System.Nullable(Of Long), _
                    ByVal id As Long) As Integer
            ' New values follow the Insert pattern: Nothing, or a Nullable without a value,
            ' becomes DBNull. Passing Nothing therefore clears that column instead of leaving it
            ' unchanged.
            If (nGrpPracNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(nGrpPracNo, String)
            End If
            ' Both the new and the original practice number must be non-null. The new one is
            ' checked here; the original one is checked at index 34 further down.
            If (nPracNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nPracNo")
            Else
                ' Index 1 matches the position of nPracNo in the SET list, the same index as in
                ' the insert command.
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(nPracNo, String)
            End If
            If (nPartnerNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(nPartnerNo, String)
            End If
            If (nSAMDONo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(nSAMDONo, String)
            End If
            If (fk_Values_Dicipline Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(fk_Values_Dicipline, String)
            End If
            If (tTitle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(tTitle, String)
            End If
            If (tInitials Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(tInitials, String)
            End If
            If (tPracticeName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(tPracticeName, String)
            End If
            If (tSurname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(tSurname, String)
            End If
            If (tLanguage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(tLanguage, String)
            End If
            If (tID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(tID, String)
            End If
            If (tIDType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(tIDType, String)
            End If
            If (tCountry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(tCountry, String)
            End If
            If (tProvince Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(tProvince, String)
            End If
            If (tPlanCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(tPlanCode, String)
            End If
            If (tPayMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(tPayMethod, String)
            End If
            If (tBank Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(tBank, String)
            End If
            If (tBnkAccName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(tBnkAccName, String)
            End If
            If (tBnkBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(tBnkBranch, String)
            End If
            If (tBnkBranchCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(tBnkBranchCode, String)
            End If
            If (tBnkAccNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(tBnkAccNo, String)
            End If
            If (tBnkAccType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(tBnkAccType, String)
            End If
            If (dRegStartDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(dRegStartDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (dRegEndDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(dRegEndDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (dSusStartDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(dSusStartDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DSusEndDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DSusEndDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (tStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(tStatus, String)
            End If
            If (tLUPUser Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(tLUPUser, String)
            End If
            If (tLUPDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(tLUPDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (FK_AddressID.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(FK_AddressID.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (tVATNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(tVATNo, String)
            End If
            ' From here on, the arguments describe the row as it was read, and the WHERE clause
            ' requires them to match the stored row. Index 31 is Original_id.
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_id, Long)
            ' Uses the same flag-and-value pairs as the Delete method, shifted up by 31. For
            ' example, Original_nGrpPracNo set to Nothing puts 1 in parameter 32 and DBNull in 33.
            If (Original_nGrpPracNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_nGrpPracNo, String)
            End If
            ' This check runs after parameters 0 to 33 have been written, but the throw still
            ' comes before the connection is opened. No UPDATE is sent.
            If (Original_nPracNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_nPracNo")
            Else
                ' Index 34 has no flag partner, which is why the next pair starts at 35.
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_nPracNo, String)
            End If
            If (Original_nPartnerNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_nPartnerNo, String)
            End If
            If (Original_fk_Values_Dicipline Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_fk_Values_Dicipline, String)
            End If
            If (Original_tTitle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_tTitle, String)
            End If
            If (Original_tInitials Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_tInitials, String)
            End If
            If (Original_tPracticeName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_tPracticeName, String)
            End If
            If (Original_tSurname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_tSurname, String)
            End If
            If (Original_tLanguage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_tLanguage, String)
            End If
            If (Original_tID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_tID, String)
            End If
            If (Original_tPlanCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_tPlanCode, String)
            End If
            If (Original_tPayMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_tPayMethod, String)
            End If
            If (Original_dRegStartDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_dRegStartDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_dRegEndDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_dRegEndDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_dSusStartDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_dSusStartDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_DSusEndDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_DSusEndDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_tStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_tStatus, String)
            End If
            If (Original_tLUPDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_tLUPDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            ' The final pair, at indexes 67 and 68, closes the WHERE clause. Only @id at index 69
            ' remains.
            If (Original_FK_AddressID.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_FK_AddressID.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            ' Parameter 69 is @id, used by the SELECT after the UPDATE. ExecuteNonQuery discards
            ' that SELECT's row, so this value does not change what the method returns.
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(id, Long)
            ' Opens and restores the connection the same way Insert and Delete do.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                ' Returns the UPDATE's affected-row count. A 0 means nothing was written, and no
                ' exception is raised for it.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Overload for callers without a separate id. It forwards every argument unchanged and
        ''' passes Original_id a second time as id. Since id is not in the SET list, the row keeps
        ''' its key either way, and the refresh SELECT targets the same row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update( _
                    ByVal nGrpPracNo As String, _
                    ByVal nPracNo As String, _
                    ByVal nPartnerNo As String, _
                    ByVal nSAMDONo As String, _
                    ByVal fk_Values_Dicipline As String, _
                    ByVal tTitle As String, _
                    ByVal tInitials As String, _
                    ByVal tPracticeName As String, _
                    ByVal tSurname As String, _
                    ByVal tLanguage As String, _
                    ByVal tID As String, _
                    ByVal tIDType As String, _
                    ByVal tCountry As String, _
                    ByVal tProvince As String, _
                    ByVal tPlanCode As String, _
                    ByVal tPayMethod As String, _
                    ByVal tBank As String, _
                    ByVal tBnkAccName As String, _
                    ByVal tBnkBranch As String, _
                    ByVal tBnkBranchCode As String, _
                    ByVal tBnkAccNo As String, _
                    ByVal tBnkAccType As String, _
                    ByVal dRegStartDate As Global.System.Nullable(Of Date), _
                    ByVal dRegEndDate As Global.System.Nullable(Of Date), _
                    ByVal dSusStartDate As Global.System.Nullable(Of Date), _
                    ByVal DSusEndDate As Global.System.Nullable(Of Date), _
                    ByVal tStatus As String, _
                    ByVal tLUPUser As String, _
                    ByVal tLUPDate As Global.System.Nullable(Of Date), _
                    ByVal FK_AddressID As Global.System.Nullable(Of Long), _
                    ByVal tVATNo As String, _
                    ByVal Original_id As Long, _
                    ByVal Original_nGrpPracNo As String, _
                    ByVal Original_nPracNo As String, _
                    ByVal Original_nPartnerNo As String, _
                    ByVal Original_fk_Values_Dicipline As String, _
                    ByVal Original_tTitle As String, _
                    ByVal Original_tInitials As String, _
                    ByVal Original_tPracticeName As String, _
                    ByVal Original_tSurname As String, _
                    ByVal Original_tLanguage As String, _
                    ByVal Original_tID As String, _
                    ByVal Original_tPlanCode As String, _
                    ByVal Original_tPayMethod As String, _
                    ByVal Original_dRegStartDate As Global.System.Nullable(Of Date), _
                    ByVal Original_dRegEndDate As Global.System.Nullable(Of Date), _
                    ByVal Original_dSusStartDate As Global.System.Nullable(Of Date), _
                    ByVal Original_DSusEndDate As Global.System.Nullable(Of Date), _
                    ByVal Original_tStatus As String, _
                    ByVal Original_tLUPDate As Global.System.Nullable(Of Date), _
                    ByVal Original_FK_AddressID As Global.System.Nullable(Of Long)) As Integer
            ' For example, Original_id 42 is sent as @Original_id at index 31 and again as @id at
            ' index 69. The WHERE clause and the refresh SELECT then both name row 42.
            Return Me.Update(nGrpPracNo, nPracNo, nPartnerNo, nSAMDONo, fk_Values_Dicipline, tTitle, tInitials, tPracticeName, tSurname, tLanguage, tID, tIDType, tCountry, tProvince, tPlanCode, tPayMethod, tBank, tBnkAccName, tBnkBranch, tBnkBranchCode, tBnkAccNo, tBnkAccType, dRegStartDate, dRegEndDate, dSusStartDate, DSusEndDate, tStatus, tLUPUser, tLUPDate, FK_AddressID, tVATNo, Original_id, Original_nGrpPracNo, Original_nPracNo, Original_nPartnerNo, Original_fk_Values_Dicipline, Original_tTitle, Original_tInitials, Original_tPracticeName, Original_tSurname, Original_tLanguage, Original_tID, Original_tPlanCode, Original_tPayMethod, Original_dRegStartDate, Original_dRegEndDate, Original_dSusStartDate, Original_DSusEndDate, Original_tStatus, Original_tLUPDate, Original_FK_AddressID, Original_id)
        End Function
    End Class

End Namespace
