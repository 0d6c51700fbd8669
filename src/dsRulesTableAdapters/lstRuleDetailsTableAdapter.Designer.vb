Namespace dsRulesTableAdapters

    Public Class lstRuleDetailsTableAdapter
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
            tableMapping.DataSetTable = "lstRuleDetails"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("FK_SchemeId", "FK_SchemeId")
            tableMapping.ColumnMappings.Add("tbRuleCode", "tbRuleCode")
            tableMapping.ColumnMappings.Add("tbSubRule", "tbSubRule")
            tableMapping.ColumnMappings.Add("tbServiceNo", "tbServiceNo")
            tableMapping.ColumnMappings.Add("tbRuleName", "tbRuleName")
            tableMapping.ColumnMappings.Add("tbSubRuleName", "tbSubRuleName")
            tableMapping.ColumnMappings.Add("tbServiceName", "tbServiceName")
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
            tableMapping.ColumnMappings.Add("tbFlagError", "tbFlagError")
            tableMapping.ColumnMappings.Add("tbMedDiscount", "tbMedDiscount")
            tableMapping.ColumnMappings.Add("tbErrNo", "tbErrNo")
            tableMapping.ColumnMappings.Add("tbFlagMotivation", "tbFlagMotivation")
            tableMapping.ColumnMappings.Add("tbFlagProrata", "tbFlagProrata")
            tableMapping.ColumnMappings.Add("ID_Details", "ID_Details")
            tableMapping.ColumnMappings.Add("tSchemeCode", "tSchemeCode")
            tableMapping.ColumnMappings.Add("tSchemeName", "tSchemeName")
            tableMapping.ColumnMappings.Add("tOption", "tOption")
            tableMapping.ColumnMappings.Add("tOtionName", "tOtionName")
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
            Me._commandCollection(0).CommandText = "SELECT id, FK_SchemeId, tbRuleCode, tbSubRule, tbServiceNo, tbRuleName, tbSubRul"& _
                "eName, tbServiceName, tbProvPlan, dActiveDate, dInActiveDate, tbSchemeBen, tbCla"& _
                "imMax, tbItemMax, tbDepMax, tbLevyPercentage, tbLevyAmt, tbLevyMin, tbLevyMax, t"& _
                "bDiscount, tbFlagError, tbMedDiscount, tbErrNo, tbFlagMotivation, tbFlagProrata,"& _
                " ID_Details, tSchemeCode, tSchemeName, tOption, tOtionName FROM lstRuleDetails"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsRules.lstRuleDetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
