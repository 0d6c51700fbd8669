Option Strict Off
Option Explicit On

Namespace dsTariffAddTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class tblTariffTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand("INSERT INTO [tblTariff] ([tTariffCode], [tTariffDesc], [nTariffUnit], [dActiveDa"&  _
                "te], [dInActiveDate], [tTariffFeeStructure], [tTafiffPriceStructure], [FK_id_Dic"&  _
                "ipline], [nTariffNHRPLAmt], [nSADAAmt], [nCOIIDamt], [nNVAamt], [fUnits], [fMod]"&  _
                ", [fHosp], [fTooth], [fGender], [fAge], [fPay], [fSensitive], [fCharge], [fk_id_"&  _
                "rule], [fk_itteration], [fk_id_Drule], [fk_Ditteration], [fk_id_Hrule], [fk_Hitt"&  _
                "eration], [fMeds]) VALUES (@tTariffCode, @tTariffDesc, @nTariffUnit, @dActiveDat"&  _
                "e, @dInActiveDate, @tTariffFeeStructure, @tTafiffPriceStructure, @FK_id_Diciplin"&  _
                "e, @nTariffNHRPLAmt, @nSADAAmt, @nCOIIDamt, @nNVAamt, @fUnits, @fMod, @fHosp, @f"&  _
                "Tooth, @fGender, @fAge, @fPay, @fSensitive, @fCharge, @fk_id_rule, @fk_itteratio"&  _
                "n, @fk_id_Drule, @fk_Ditteration, @fk_id_Hrule, @fk_Hitteration, @fMeds)", Me.Connection)
            With Me._adapter.InsertCommand.Parameters
                .Add("@tTariffCode", Global.System.Data.SqlDbType.NVarChar, 0, "tTariffCode")
                .Add("@tTariffDesc", Global.System.Data.SqlDbType.NVarChar, 0, "tTariffDesc")
                .Add("@nTariffUnit", Global.System.Data.SqlDbType.Decimal, 0, "nTariffUnit")
                .Add("@dActiveDate", Global.System.Data.SqlDbType.DateTime, 0, "dActiveDate")
                .Add("@dInActiveDate", Global.System.Data.SqlDbType.DateTime, 0, "dInActiveDate")
                .Add("@tTariffFeeStructure", Global.System.Data.SqlDbType.NVarChar, 0, "tTariffFeeStructure")
                .Add("@tTafiffPriceStructure", Global.System.Data.SqlDbType.NVarChar, 0, "tTafiffPriceStructure")
                .Add("@FK_id_Dicipline", Global.System.Data.SqlDbType.NVarChar, 0, "FK_id_Dicipline")
                .Add("@nTariffNHRPLAmt", Global.System.Data.SqlDbType.Decimal, 0, "nTariffNHRPLAmt")
                .Add("@nSADAAmt", Global.System.Data.SqlDbType.Decimal, 0, "nSADAAmt")
                .Add("@nCOIIDamt", Global.System.Data.SqlDbType.Decimal, 0, "nCOIIDamt")
                .Add("@nNVAamt", Global.System.Data.SqlDbType.Decimal, 0, "nNVAamt")
                .Add("@fUnits", Global.System.Data.SqlDbType.NVarChar, 0, "fUnits")
                .Add("@fMod", Global.System.Data.SqlDbType.NVarChar, 0, "fMod")
                .Add("@fHosp", Global.System.Data.SqlDbType.NVarChar, 0, "fHosp")
                .Add("@fTooth", Global.System.Data.SqlDbType.NVarChar, 0, "fTooth")
                .Add("@fGender", Global.System.Data.SqlDbType.NVarChar, 0, "fGender")
                .Add("@fAge", Global.System.Data.SqlDbType.NVarChar, 0, "fAge")
                .Add("@fPay", Global.System.Data.SqlDbType.NVarChar, 0, "fPay")
                .Add("@fSensitive", Global.System.Data.SqlDbType.NVarChar, 0, "fSensitive")
                .Add("@fCharge", Global.System.Data.SqlDbType.NVarChar, 0, "fCharge")
                .Add("@fk_id_rule", Global.System.Data.SqlDbType.Int, 0, "fk_id_rule")
                .Add("@fk_itteration", Global.System.Data.SqlDbType.Int, 0, "fk_itteration")
                .Add("@fk_id_Drule", Global.System.Data.SqlDbType.Int, 0, "fk_id_Drule")
                .Add("@fk_Ditteration", Global.System.Data.SqlDbType.Int, 0, "fk_Ditteration")
                .Add("@fk_id_Hrule", Global.System.Data.SqlDbType.Int, 0, "fk_id_Hrule")
                .Add("@fk_Hitteration", Global.System.Data.SqlDbType.Int, 0, "fk_Hitteration")
                .Add("@fMeds", Global.System.Data.SqlDbType.NVarChar, 0, "fMeds")
            End With
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE [tblTariff] SET [tTariffCode] = @tTariffCode, [tTariffDesc] = @tTariffDes"&  _
                "c, [nTariffUnit] = @nTariffUnit, [dActiveDate] = @dActiveDate, [dInActiveDate] ="&  _
                " @dInActiveDate, [tTariffFeeStructure] = @tTariffFeeStructure, [tTafiffPriceStru"&  _
                "cture] = @tTafiffPriceStructure, [FK_id_Dicipline] = @FK_id_Dicipline, [nTariffN"&  _
                "HRPLAmt] = @nTariffNHRPLAmt, [nSADAAmt] = @nSADAAmt, [nCOIIDamt] = @nCOIIDamt, ["&  _
                "nNVAamt] = @nNVAamt, [fUnits] = @fUnits, [fMod] = @fMod, [fHosp] = @fHosp, [fToo"&  _
                "th] = @fTooth, [fGender] = @fGender, [fAge] = @fAge, [fPay] = @fPay, [fSensitive"&  _
                "] = @fSensitive, [fCharge] = @fCharge, [fk_id_rule] = @fk_id_rule, [fk_itteratio"&  _
                "n] = @fk_itteration, [fk_id_Drule] = @fk_id_Drule, [fk_Ditteration] = @fk_Ditter"&  _
                "ation, [fk_id_Hrule] = @fk_id_Hrule, [fk_Hitteration] = @fk_Hitteration, [fMeds]"&  _
                " = @fMeds WHERE ([id] = @Original_id)", Me.Connection)
            For Each p As Global.System.ICloneable In Me._adapter.InsertCommand.Parameters
                Me._adapter.UpdateCommand.Parameters.Add(p.Clone)
            Next
            Me._adapter.UpdateCommand.Parameters.Add("@Original_id", Global.System.Data.SqlDbType.BigInt, 0, "id").SourceVersion = Global.System.Data.DataRowVersion.Original
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.RenvaTro.My.MySettings.Default.conRENVATRO
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Dim sel As String = "SELECT id, tTariffCode, tTariffDesc, nTariffUnit, dActiveDate, dInActiveDate, tT"&  _
                "ariffFeeStructure, tTafiffPriceStructure, FK_id_Dicipline, nTariffNHRPLAmt, nSAD"&  _
                "AAmt, nCOIIDamt, nNVAamt, fUnits, fMod, fHosp, fTooth, fGender, fAge, fPay, fSen"&  _
                "sitive, fCharge, fk_id_rule, fk_itteration, fk_id_Drule, fk_Ditteration, fk_id_H"&  _
                "rule, fk_Hitteration, fMeds FROM tblTariff"
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand(sel & " WHERE (tTariffCode = @tTariffCode) AND (FK_id_Dicipline = @FK_id_Dicipline) AND"&  _
                " (dActiveDate <= @ServiceDate) AND (dInActiveDate >= @ServiceDate)", Me.Connection)
            Me._commandCollection(0).Parameters.Add("@tTariffCode", Global.System.Data.SqlDbType.NVarChar, 0, "tTariffCode")
            Me._commandCollection(0).Parameters.Add("@FK_id_Dicipline", Global.System.Data.SqlDbType.NVarChar, 0, "FK_id_Dicipline")
            Me._commandCollection(0).Parameters.Add("@ServiceDate", Global.System.Data.SqlDbType.DateTime, 0, "ServiceDate")
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand(sel & " WHERE (tTariffCode = @tTariffCode) ORDER BY dActiveDate", Me.Connection)
            Me._commandCollection(1).Parameters.Add("@tTariffCode", Global.System.Data.SqlDbType.NVarChar, 0, "tTariffCode")
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand(sel & " WHERE (tTariffCode = @tTariffCode) AND (dActiveDate <= @ServiceDate) AND (dInAc"&  _
                "tiveDate >= @ServiceDate)", Me.Connection)
            Me._commandCollection(2).Parameters.Add("@tTariffCode", Global.System.Data.SqlDbType.NVarChar, 0, "tTariffCode")
            Me._commandCollection(2).Parameters.Add("@ServiceDate", Global.System.Data.SqlDbType.DateTime, 0, "ServiceDate")
        End Sub

        Public Overloads Overridable Function FillByTariffDicipline(ByVal dataTable As dsTariffAdd.tblTariffDataTable, ByVal tTariffCode As String, ByVal FK_id_Dicipline As String, ByVal ServiceDate As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (tTariffCode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = tTariffCode
            End If
            If (FK_id_Dicipline Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = FK_id_Dicipline
            End If
            If (ServiceDate.HasValue = false) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = ServiceDate.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function FillByDistinctTariff(ByVal dataTable As dsTariffAdd.tblTariffDataTable, ByVal tTariffCode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (tTariffCode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = tTariffCode
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function FillByTariff(ByVal dataTable As dsTariffAdd.tblTariffDataTable, ByVal tTariffCode As String, ByVal ServiceDate As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (tTariffCode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = tTariffCode
            End If
            If (ServiceDate.HasValue = false) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = ServiceDate.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function Insert(ByVal tTariffCode As String, ByVal tTariffDesc As String, ByVal nTariffUnit As Global.System.Nullable(Of Decimal),  _
                ByVal dActiveDate As Global.System.Nullable(Of Date), ByVal dInActiveDate As Global.System.Nullable(Of Date), ByVal tTariffFeeStructure As String,  _
                ByVal tTafiffPriceStructure As String, ByVal FK_id_Dicipline As String, ByVal nTariffNHRPLAmt As Global.System.Nullable(Of Decimal), ByVal nSADAAmt As Global.System.Nullable(Of Decimal),  _
                ByVal nCOIIDamt As Global.System.Nullable(Of Decimal), ByVal nNVAamt As Global.System.Nullable(Of Decimal), ByVal fUnits As String, ByVal fMod As String,  _
                ByVal fHosp As String, ByVal fTooth As String, ByVal fGender As String, ByVal fAge As String, ByVal fPay As String, ByVal fSensitive As String,  _
                ByVal fCharge As String, ByVal fk_id_rule As Global.System.Nullable(Of Integer), ByVal fk_itteration As Global.System.Nullable(Of Integer), ByVal fk_id_Drule As Global.System.Nullable(Of Integer),  _
                ByVal fk_Ditteration As Global.System.Nullable(Of Integer), ByVal fk_id_Hrule As Global.System.Nullable(Of Integer), ByVal fk_Hitteration As Global.System.Nullable(Of Integer),  _
                ByVal fMeds As String) As Integer
            Dim values() As Object = New Object() {tTariffCode, tTariffDesc, nTariffUnit, dActiveDate, dInActiveDate, tTariffFeeStructure, tTafiffPriceStructure, FK_id_Dicipline, nTariffNHRPLAmt, nSADAAmt, nCOIIDamt, nNVAamt, fUnits, fMod, fHosp, fTooth, fGender, fAge, fPay, fSensitive, fCharge, fk_id_rule, fk_itteration, fk_id_Drule, fk_Ditteration, fk_id_Hrule, fk_Hitteration, fMeds}
            Dim i As Integer
            For i = 0 To values.Length - 1
                If (values(i) Is Nothing) Then
                    Me.Adapter.InsertCommand.Parameters(i).Value = Global.System.DBNull.Value
                Else
                    Me.Adapter.InsertCommand.Parameters(i).Value = values(i)
                End If
            Next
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

        Public Overloads Overridable Function Update(ByVal dataTable As dsTariffAdd.tblTariffDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
