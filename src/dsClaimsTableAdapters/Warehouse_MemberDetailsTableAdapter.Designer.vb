Namespace dsClaimsTableAdapters

    Partial Public Class Warehouse_MemberDetailsTableAdapter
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
            tableMapping.DataSetTable = "Warehouse_MemberDetails"
            tableMapping.ColumnMappings.Add("tBatchNo", "tBatchNo")
            tableMapping.ColumnMappings.Add("tClaimNo", "tClaimNo")
            tableMapping.ColumnMappings.Add("tMemberNo", "tMemberNo")
            tableMapping.ColumnMappings.Add("tDepNo", "tDepNo")
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("FK_HeaderID", "FK_HeaderID")
            tableMapping.ColumnMappings.Add("tDepName", "tDepName")
            tableMapping.ColumnMappings.Add("dServIn", "dServIn")
            tableMapping.ColumnMappings.Add("tTariffCode", "tTariffCode")
            tableMapping.ColumnMappings.Add("nUnits", "nUnits")
            tableMapping.ColumnMappings.Add("tModifier", "tModifier")
            tableMapping.ColumnMappings.Add("tLineAmt", "tLineAmt")
            tableMapping.ColumnMappings.Add("nLineAmt_Member", "nLineAmt_Member")
            tableMapping.ColumnMappings.Add("nDepAge", "nDepAge")
            tableMapping.ColumnMappings.Add("bErr", "bErr")
            tableMapping.ColumnMappings.Add("tToothNo", "tToothNo")
            tableMapping.ColumnMappings.Add("blnReverseRequest", "blnReverseRequest")
            tableMapping.ColumnMappings.Add("tPracticeNo", "tPracticeNo")
            tableMapping.ColumnMappings.Add("nTotAmt", "nTotAmt")
            tableMapping.ColumnMappings.Add("nLineAmtTot", "nLineAmtTot")
            tableMapping.ColumnMappings.Add("tInBalance", "tInBalance")
            tableMapping.ColumnMappings.Add("tLastUser", "tLastUser")
            tableMapping.ColumnMappings.Add("nLineNo", "nLineNo")
            tableMapping.ColumnMappings.Add("nLineAmt_Benefit", "nLineAmt_Benefit")
            tableMapping.ColumnMappings.Add("dUpdateDate", "dUpdateDate")
            tableMapping.ColumnMappings.Add("dLastUpdate", "dLastUpdate")
            tableMapping.ColumnMappings.Add("HeaderID", "HeaderID")
            tableMapping.ColumnMappings.Add("DetailsID", "DetailsID")
            tableMapping.ColumnMappings.Add("FK_SchemeID", "FK_SchemeID")
            tableMapping.ColumnMappings.Add("tSchemeName", "tSchemeName")
            tableMapping.ColumnMappings.Add("Type_Procedure", "Type_Procedure")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.RenvaTro.My.MySettings.Default.conRENVATRO
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT tBatchNo, tClaimNo, tMemberNo, tDepNo, id, FK_HeaderID, tDepName, dServIn, tTariffCode, nUnits, tModifier, tLineAmt, nLineAmt_Member, nDepAge, bErr, tToothNo, blnReverseRequest, tPracticeNo, nTotAmt, nLineAmtTot, tInBalance, tLastUser, nLineNo, nLineAmt_Benefit, dUpdateDate, dLastUpdate, HeaderID, DetailsID, FK_SchemeID, tSchemeName, Type_Procedure FROM Warehouse_MemberDetails WHERE (tMemberNo = @tMemberNo) ORDER BY dServIn, FK_HeaderID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tMemberNo", Global.System.Data.SqlDbType.NVarChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "tMemberNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClaims.Warehouse_MemberDetailsDataTable, ByVal tMemberNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (tMemberNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(tMemberNo,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

    End Class

End Namespace
