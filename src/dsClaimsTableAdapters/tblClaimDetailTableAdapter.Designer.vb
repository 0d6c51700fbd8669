Namespace dsClaimsTableAdapters

    Partial Public Class tblClaimDetailTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblClaimDetail"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("FK_HeaderID", "FK_HeaderID")
            tableMapping.ColumnMappings.Add("nLineNo", "nLineNo")
            tableMapping.ColumnMappings.Add("tDepNo", "tDepNo")
            tableMapping.ColumnMappings.Add("tDepName", "tDepName")
            tableMapping.ColumnMappings.Add("dServIn", "dServIn")
            tableMapping.ColumnMappings.Add("dServOut", "dServOut")
            tableMapping.ColumnMappings.Add("tTariffCode", "tTariffCode")
            tableMapping.ColumnMappings.Add("nUnits", "nUnits")
            tableMapping.ColumnMappings.Add("tOperator", "tOperator")
            tableMapping.ColumnMappings.Add("tFlagModifier", "tFlagModifier")
            tableMapping.ColumnMappings.Add("tFlagHosp", "tFlagHosp")
            tableMapping.ColumnMappings.Add("tICDCode", "tICDCode")
            tableMapping.ColumnMappings.Add("TCPTCode", "TCPTCode")
            tableMapping.ColumnMappings.Add("tAuthCode", "tAuthCode")
            tableMapping.ColumnMappings.Add("tRefNo", "tRefNo")
            tableMapping.ColumnMappings.Add("tToothNo", "tToothNo")
            tableMapping.ColumnMappings.Add("tLineAmt", "tLineAmt")
            tableMapping.ColumnMappings.Add("tFlagPMB", "tFlagPMB")
            tableMapping.ColumnMappings.Add("tStatus", "tStatus")
            tableMapping.ColumnMappings.Add("tFlagMed", "tFlagMed")
            tableMapping.ColumnMappings.Add("tUser", "tUser")
            tableMapping.ColumnMappings.Add("dUpdateDate", "dUpdateDate")
            tableMapping.ColumnMappings.Add("bErr", "bErr")
            tableMapping.ColumnMappings.Add("ImportBatchDescriptor", "ImportBatchDescriptor")
            tableMapping.ColumnMappings.Add("nLineAmt_Member", "nLineAmt_Member")
            tableMapping.ColumnMappings.Add("nLineAmt_Benefit", "nLineAmt_Benefit")
            tableMapping.ColumnMappings.Add("nDepAge", "nDepAge")
            tableMapping.ColumnMappings.Add("dDepBirthdate", "dDepBirthdate")
            tableMapping.ColumnMappings.Add("tError_Clinical", "tError_Clinical")
            tableMapping.ColumnMappings.Add("tICD", "tICD")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.RenvaTro.My.MySettings.Default.conRENVATRO
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, FK_HeaderID, nLineNo, tDepNo, tDepName, dServIn, dServOut, tTariffCode, nUnits, tOperator, tFlagModifier, tFlagHosp, tICDCode, TCPTCode, tAuthCode, tRefNo, tToothNo, tLineAmt, tFlagPMB, tStatus, tFlagMed, tUser, dUpdateDate, bErr, ImportBatchDescriptor, nLineAmt_Member, nLineAmt_Benefit, nDepAge, dDepBirthdate, tError_Clinical, tICD FROM tblClaimDetail"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE tblClaimDetail SET tError_Clinical = NULL WHERE (FK_HeaderID IN (SELECT id FROM tblClaimHeader WHERE (tBatchNo = @tBatchNo)))"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tBatchNo", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "tBatchNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClaims.tblClaimDetailDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function UpdateClaimDtlErrors(ByVal tBatchNo As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (tBatchNo Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(tBatchNo,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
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
