Namespace iTooth_PreAuth
    ''' <summary>
    ''' Pre-authorisations: a member's PA headers (tblPAHeader) and their lines (tblPADetail). A line
    ''' is written as "Link to claims" (RenvaTro_Class.LinkPA) reads it: status Open, bErr '' and a
    ''' tooth list that is never NULL. "Cancel line" sets it Cancelled, which LinkPA passes over.
    ''' Set MemberNo before Show to open it for a member.
    ''' </summary>
    Public Class AppMainForm
        Public Property MemberNo As String
        ''' <summary>
        ''' Scheme of the member found last, taken from the first dependant row. It stays DBNull
        ''' when the number matches nobody, and btnNewPA_Click writes it into the new header as it
        ''' is.
        ''' </summary>
        Private xSchemeID As Object = DBNull.Value
        ''' <summary>
        ''' Adapter for the selected PA's lines. It is rebuilt on every header change and is Nothing
        ''' while no PA is selected, which is how SaveLines knows there is nothing to write.
        ''' </summary>
        Private daLines As SqlClient.SqlDataAdapter

        ''' <summary>
        ''' Runs updates and inserts as well as queries. The result is the first column of the first
        ''' row, such as a new identity, or Nothing when there is none. The command's connection is
        ''' opened here and closed again, so it must be closed on entry.
        ''' </summary>
        Private Function Scalar(ByVal c As SqlClient.SqlCommand) As Object
            c.Connection.Open()
            Scalar = c.ExecuteScalar()
            c.Connection.Close()
        End Function

        Private Function Fill(ByVal c As SqlClient.SqlCommand) As DataTable
            Fill = New DataTable
            Call New SqlClient.SqlDataAdapter(c).Fill(Fill)
        End Function

        Private Sub AppMainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            If Not String.IsNullOrEmpty(MemberNo) Then
                txtMemberNo.Text = MemberNo
                btnFind_Click(sender, e)
            End If
        End Sub

        Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
            Dim deps As DataTable = Fill(Cmd("SELECT d.id, d.nDepId, d.tNames, d.tSurname, s.FK_SchemeID FROM tblMemDetails d INNER JOIN tblMemScheme s ON s.id = d.FK_MemberID " & _
                "WHERE s.tMemNumber = @m ORDER BY d.nDepId", "@m", txtMemberNo.Text))
            ' Display text for the dependant box and the member label. For nDepId 2 it reads "2 "
            ' followed by the names and the surname, each passed through MNS.
            deps.Columns.Add("tDep")
            For Each r As DataRow In deps.Rows
                r("tDep") = r("nDepId") & " " & MNS(r("tNames")) & " " & MNS(r("tSurname"))
            Next
            cboDependant.DisplayMember = "tDep"
            cboDependant.ValueMember = "id"
            cboDependant.DataSource = deps
            lblMember.Text = If(deps.Rows.Count = 0, "Member not found", CStr(deps.Rows(0)("tDep")))
            xSchemeID = If(deps.Rows.Count = 0, DBNull.Value, deps.Rows(0)("FK_SchemeID"))
            Bind(dgvPA, Fill(Cmd("SELECT PA_Number, tClaimNo, tTreatingPracNo, tLastUser, dLastUpdate FROM tblPAHeader WHERE tMemberNo = @m ORDER BY PA_Number", "@m", txtMemberNo.Text)))
        End Sub

        Private Sub bsPA_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsPA.CurrentChanged
            Dim t As New DataTable
            daLines = Nothing
            If bsPA.Current IsNot Nothing Then
                daLines = New SqlClient.SqlDataAdapter(Cmd("SELECT id, nLineNo, FK_MemberDetailID, tDepNo, tDepName, tTariffCode, tToothNo, nUnits, dServIn, tStatus FROM tblPADetail " & _
                    "WHERE PA_Number = @pa ORDER BY nLineNo", "@pa", bsPA.Current("PA_Number")))
                ' Only tariff, teeth, units, service date and status are written back, matched by
                ' id. No insert or delete command is set, so new lines come only from
                ' btnAddLine_Click's INSERT. SqlClient cuts strings longer than the sizes given
                ' (8, 50 and 10 characters) to that length.
                daLines.UpdateCommand = Cmd("UPDATE tblPADetail SET tTariffCode = @t, tToothNo = @teeth, nUnits = @u, dServIn = @d, tStatus = @s WHERE id = @id")
                With daLines.UpdateCommand.Parameters
                    .Add("@t", SqlDbType.NVarChar, 8, "tTariffCode")
                    .Add("@teeth", SqlDbType.NVarChar, 50, "tToothNo")
                    .Add("@u", SqlDbType.Decimal, 0, "nUnits")
                    .Add("@d", SqlDbType.DateTime, 0, "dServIn")
                    .Add("@s", SqlDbType.NVarChar, 10, "tStatus")
                    .Add("@id", SqlDbType.BigInt, 0, "id")
                End With
                ' With no PA current, t stays empty, so the lines grid is cleared rather than left
                ' showing the previous PA's lines.
                daLines.Fill(t)
            End If
            Bind(dgvLines, t)
        End Sub

        ''' <summary>Stamps the selected PA's header with the user and time of the change.</summary>
        Private Sub Touch()
            ' Needs a current PA. Each line insert and save ends here, so the header shows who
            ' last changed any of its lines.
            Scalar(Cmd("UPDATE tblPAHeader SET tLastUser = @u, dLastUpdate = @d WHERE PA_Number = @pa", "@u", My.User.Name, "@d", Now, "@pa", bsPA.Current("PA_Number")))
        End Sub

        Private Sub btnNewPA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewPA.Click
            If cboDependant.Items.Count = 0 Then
                MsgBox("Find the member first")
                Exit Sub
            End If
            ' SCOPE_IDENTITY returns the new PA_Number as a decimal, hence the CLng before it is
            ' looked up.
            Dim xPA As Object = Scalar(Cmd("INSERT INTO tblPAHeader (tClaimNo, tMemberNo, tTreatingPracNo, FK_SchemeID, tLastUser, dLastUpdate) VALUES (@c, @m, @p, @s, @u, @d); SELECT SCOPE_IDENTITY()", _
                "@c", txtClaimNo.Text, "@m", txtMemberNo.Text, "@p", txtPracNo.Text, "@s", xSchemeID, "@u", My.User.Name, "@d", Now))
            ' The lookup reloads the header list so that it holds the new PA. The position then
            ' moves to that PA, so lines added next go to it.
            btnFind_Click(sender, e)
            bsPA.Position = bsPA.Find("PA_Number", CLng(xPA))
        End Sub

        Private Sub btnAddLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddLine.Click
            If bsPA.Current Is Nothing OrElse cboDependant.SelectedItem Is Nothing OrElse txtTariff.Text = "" Then
                MsgBox("Select the PA, the dependant and the tariff")
                Exit Sub
            End If
            Dim dep As DataRowView = cboDependant.SelectedItem
            Scalar(Cmd("INSERT INTO tblPADetail (PA_Number, FK_MemberDetailID, nLineNo, tDepNo, tDepName, dServIn, tTariffCode, nUnits, tToothNo, bErr, tStatus, tUser, dUpdateDate) " & _
                "VALUES (@pa, @dep, @no, @dn, @name, @d, @t, @u, @teeth, '', 'Open', @user, @now)", "@pa", bsPA.Current("PA_Number"), "@dep", dep("id"), "@no", bsLines.Count + 1, _
                "@dn", CStr(dep("nDepId")), "@name", Trim(MNS(dep("tNames")) & " " & MNS(dep("tSurname"))), "@d", dtpService.Value.Date, "@t", txtTariff.Text, _
                "@u", CDec(Val(txtUnits.Text)), "@teeth", txtTeeth.Text, "@user", My.User.Name, "@now", Now))
            Touch()
            bsPA_CurrentChanged(sender, e)
        End Sub

        Private Sub SaveLines()
            If daLines Is Nothing Then Exit Sub
            ' Validate and EndEdit push a cell still being edited into its DataRow. Without them
            ' the last edit would be missing from the rows Update sends.
            Me.Validate()
            bsLines.EndEdit()
            daLines.Update(CType(bsLines.DataSource, DataTable))
            Touch()
        End Sub

        Private Sub btnSaveLines_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveLines.Click
            SaveLines()
            MsgBox("PA lines saved")
        End Sub

        Private Sub btnCancelLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelLine.Click
            If bsLines.Current Is Nothing Then Exit Sub
            ' The status is saved at once, together with any other pending edits in the lines
            ' grid.
            bsLines.Current("tStatus") = "Cancelled"
            SaveLines()
        End Sub
    End Class
End Namespace
