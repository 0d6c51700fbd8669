Namespace dsRulesTableAdapters

    Public Class lstRuleViewTableAdapter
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

        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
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
            tableMapping.DataSetTable = "lstRuleView"
            tableMapping.ColumnMappings.Add("FK_RuleHeaderID", "FK_RuleHeaderID")
            tableMapping.ColumnMappings.Add("ID_RuleDetail", "ID_RuleDetail")
            tableMapping.ColumnMappings.Add("FK_SchemeId", "FK_SchemeId")
            tableMapping.ColumnMappings.Add("tbRuleCode", "tbRuleCode")
            tableMapping.ColumnMappings.Add("tbRuleName", "tbRuleName")
            tableMapping.ColumnMappings.Add("tbProvPlan", "tbProvPlan")
            tableMapping.ColumnMappings.Add("dActiveDate", "dActiveDate")
            tableMapping.ColumnMappings.Add("dInActiveDate", "dInActiveDate")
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
            tableMapping.ColumnMappings.Add("tbSubRule", "tbSubRule")
            tableMapping.ColumnMappings.Add("tbSubRuleName", "tbSubRuleName")
            tableMapping.ColumnMappings.Add("tbServiceNo", "tbServiceNo")
            tableMapping.ColumnMappings.Add("tbServiceName", "tbServiceName")
            tableMapping.ColumnMappings.Add("tSchemeName", "tSchemeName")
            tableMapping.ColumnMappings.Add("tSchemeCode", "tSchemeCode")
            tableMapping.ColumnMappings.Add("tOtionName", "tOtionName")
            tableMapping.ColumnMappings.Add("ID_RuleHeader", "ID_RuleHeader")
            tableMapping.ColumnMappings.Add("id", "id")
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
            Me._commandCollection(0).CommandText = "SELECT FK_RuleHeaderID, ID_RuleDetail, FK_SchemeId, tbRuleCode, tbRuleName, tbPr"& _
                "ovPlan, dActiveDate, dInActiveDate, tbSchemeBen, tbClaimMax, tbItemMax, tbDepMax"& _
                ", tbLevyPercentage, tbLevyAmt, tbLevyMin, tbLevyMax, tbDiscount, tbMedDiscount, "& _
                "tbFlagError, tbErrNo, tbFlagMotivation, tbFlagProrata, tbSubRule, tbSubRuleName,"& _
                " tbServiceNo, tbServiceName, tSchemeName, tSchemeCode, tOtionName, ID_RuleHeader"& _
                ", id FROM lstRuleView"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT FK_RuleHeaderID, ID_RuleDetail, FK_SchemeId, tbRuleCode, tbRuleName, tbPr"& _
                "ovPlan, dActiveDate, dInActiveDate, tbSchemeBen, tbClaimMax, tbItemMax, tbDepMax"& _
                ", tbLevyPercentage, tbLevyAmt, tbLevyMin, tbLevyMax, tbDiscount, tbMedDiscount, "& _
                "tbFlagError, tbErrNo, tbFlagMotivation, tbFlagProrata, tbSubRule, tbSubRuleName,"& _
                " tbServiceNo, tbServiceName, tSchemeName, tSchemeCode, tOtionName, ID_RuleHeader"& _
                ", id FROM lstRuleView WHERE (FK_SchemeId = @FK_SchemeId)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FK_SchemeId", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "FK_SchemeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsRules.lstRuleViewDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function FillByScheme(ByVal dataTable As dsRules.lstRuleViewDataTable, ByVal FK_SchemeId As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(FK_SchemeId,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
