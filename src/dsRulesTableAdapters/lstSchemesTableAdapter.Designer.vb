Namespace dsRulesTableAdapters

    Public Class lstSchemesTableAdapter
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
            tableMapping.DataSetTable = "lstSchemes"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("tSchemeCode", "tSchemeCode")
            tableMapping.ColumnMappings.Add("tSchemeName", "tSchemeName")
            tableMapping.ColumnMappings.Add("tOption", "tOption")
            tableMapping.ColumnMappings.Add("tOtionName", "tOtionName")
            tableMapping.ColumnMappings.Add("tStatus", "tStatus")
            tableMapping.ColumnMappings.Add("dDateFrom", "dDateFrom")
            tableMapping.ColumnMappings.Add("dDateTo", "dDateTo")
            tableMapping.ColumnMappings.Add("tMainMemberCode", "tMainMemberCode")
            tableMapping.ColumnMappings.Add("FK_AddressID", "FK_AddressID")
            tableMapping.ColumnMappings.Add("tUser", "tUser")
            tableMapping.ColumnMappings.Add("tLogDate", "tLogDate")
            tableMapping.ColumnMappings.Add("tType", "tType")
            tableMapping.ColumnMappings.Add("tPhAd1", "tPhAd1")
            tableMapping.ColumnMappings.Add("tPhAd2", "tPhAd2")
            tableMapping.ColumnMappings.Add("tPhAd3", "tPhAd3")
            tableMapping.ColumnMappings.Add("tPhAd4", "tPhAd4")
            tableMapping.ColumnMappings.Add("tPhPosCode", "tPhPosCode")
            tableMapping.ColumnMappings.Add("tPosAd1", "tPosAd1")
            tableMapping.ColumnMappings.Add("tPosAd2", "tPosAd2")
            tableMapping.ColumnMappings.Add("tPosAd3", "tPosAd3")
            tableMapping.ColumnMappings.Add("tPosAd4", "tPosAd4")
            tableMapping.ColumnMappings.Add("tPosCode", "tPosCode")
            tableMapping.ColumnMappings.Add("tTelNo", "tTelNo")
            tableMapping.ColumnMappings.Add("tFaxNo", "tFaxNo")
            tableMapping.ColumnMappings.Add("tCelNo", "tCelNo")
            tableMapping.ColumnMappings.Add("tEmail", "tEmail")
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
            Me._commandCollection(0).CommandText = "SELECT id, tSchemeCode, tSchemeName, tOption, tOtionName, tStatus, dDateFrom, dD"& _
                "ateTo, tMainMemberCode, FK_AddressID, tUser, tLogDate, tType, tPhAd1, tPhAd2, tP"& _
                "hAd3, tPhAd4, tPhPosCode, tPosAd1, tPosAd2, tPosAd3, tPosAd4, tPosCode, tTelNo, "& _
                "tFaxNo, tCelNo, tEmail FROM lstSchemes"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsRules.lstSchemesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
