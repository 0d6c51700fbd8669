' Captures, edits, deletes and prints orthodontic authorisations for one member, with the mode
' taken from the first three letters of the form caption ("Add", "Vie", "Del"). On load, every
' mode except View needs an open ortho batch in tblBatchSummary. Validating the batch combo loads
' that batch's unused detail rows into dsPublic. Validating the practice box then matches member,
' practice and dependant against those rows to pick xBatchDetailID. An Add save inserts the ortho
' record, stamps the pre-authorisation header created by Button1, marks the matched detail Used
' and closes the batch when xLastOne is set. Amount, percentage and instalment boxes recalculate
' one another through the change and validating handlers and CalculateRepayment.
Imports System.Data.SqlClient

Public Class frmMemOrthoAdd
    ''' <summary>
    ''' Save refuses to run while this is True; nothing in this class sets it.
    ''' </summary>
    Public InError As Boolean
    ''' <summary>
    ''' Set by ComboBox2_Validating when exactly one unused detail row remains, and read by the Add
    ''' save to decide whether to close the batch.
    ''' </summary>
    Dim xLastOne As Boolean
    ''' <summary>
    ''' Shared by ComboBox2_Validating and TextBox3_Validating; holds the "BatchDetails" and "Ortho"
    ''' tables for the batch last validated.
    ''' </summary>
    Dim dsPublic As New DataSet
    ''' <summary>
    ''' Id of the batch detail row matched in TextBox3_Validating; the Add save marks that row Used.
    ''' Reset to 0 when no match is accepted.
    ''' </summary>
    Private xBatchDetailID As Integer

    ''' <summary>
    ''' Lets the user pick a different member, reloads that member's details and scheme from the
    ''' shared xMemberID, and shows member number and surname from the first scheme row.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.Click
        Dim xForm As New frmFindMember
        xForm.ShowDialog()
        If xForm.DialogResult = Windows.Forms.DialogResult.OK Then
            Dim xMemberNo As String
            Dim xSurname As String
            DsMember1.EnforceConstraints = False
            ' Both fills key on xMemberID, so the finder dialog must leave it set before OK; the
            ' first scheme row must exist, or Rows.Item(0) throws.
            TblMemDetailsTableAdapter1.FillByMember(DsMember1.tblMemDetails, xMemberID)
            TblMemSchemeTableAdapter1.FillByMember(DsMember1.tblMemScheme, xMemberID)
            xMemberNo = DsMember1.Tables("tblMemScheme").Rows.Item(0).Item("tMemNumber")
            xSurname = DsMember1.Tables("tblMemScheme").Rows.Item(0).Item("tMM_Surname")
            TextBox1.Text = xMemberNo
            Label16.Text = xSurname
            TextBox6.Text = xMemberID

        End If

        ' Rebinding runs whether or not the dialog returned OK, so a cancelled search still
        ' refreshes the dependant list from whatever tblMemDetails holds.
        Dim xDatatable As DataTable
        xDatatable = DsMember1.tblMemDetails
        If xDatatable IsNot Nothing Then
            With ComboBox1
                .DataSource = xDatatable
                .ValueMember = "id"
                .DisplayMember = "tCombo"
            End With
        Else
            ComboBox1.Text = "Nothing in the array"

        End If
    End Sub

    Private Sub Label14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label14.Click
        Dim xForm As New frmFindHCP
        ' The practice number shown is read from the shared xHCPNo once the finder closes with OK.
        If xForm.ShowDialog() = Windows.Forms.DialogResult.OK Then TextBox3.Text = xHCPNo
    End Sub

    Private Sub Label15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label15.Click
        Dim xForm As New frmFindTariff
        ' Same pattern as the practice picker, copying the shared xTariffCode.
        If xForm.ShowDialog() = Windows.Forms.DialogResult.OK Then TextBox5.Text = xTariffCode
    End Sub



    ''' <summary>
    ''' Save handler; the branch taken depends on the caption prefix, and every branch's exceptions
    ''' end in one message box.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If InError = False Then
            Try



                Dim xOrthoID As Integer
                xOrthoID = ComboBox1.SelectedValue

                ' E.g. a caption "Add Ortho" gives "Add" and "View ..." gives "Vie"; any other
                ' prefix matches no Case and saves nothing.
                Dim xFunction As String = Strings.Left(Me.Text, 3)
                Dim xResult As String
                Dim xMemDetailID As Integer
                ' bdQuickFind returns a pipe-delimited string; element 1 is taken as the
                ' practice's id. If the practice number is not found, indexing or conversion
                ' throws and the catch reports it.
                xResult = RenvaTro_Class.bdQuickFind(My.Settings.conRENVATRO, "nPracNo", TextBox3.Text, "tblMHCP", , , "id")
                Dim xarrResults As Object = xResult.Split("|")
                xMemDetailID = xarrResults(1)

                Select Case xFunction
                    Case "Add"
                        If String.IsNullOrEmpty(TextBox4.Text) Then
                            ' Creates the header row first when no authorisation number exists
                            ' yet, so TextBox4 holds the new header id before the insert uses it.
                            Me.Button1_Click(sender, Nothing)
                        End If
                        TblMemOrthodonticsTableAdapter1.Insert(xMemberID, xOrthoID, xMemDetailID, TextBox4.Text, TextBox5.Text, TextBox8.Text, TextBox9.Text.ToString, TextBox10.Text.ToString, TextBox7.Text, TextBox12.Text.ToString, TextBox13.Text.ToString, My.User.Name, Now, "iTooth", DateTimePicker3.Value, TextBox11.Text, TextBox14.Text, TextBox18.Text, DateTimePicker1.Value, DateTimePicker2.Value, Nothing, Nothing, ComboBox2.SelectedValue)
                        MsgBox("Othodontic Authorisation number " & TextBox4.Text.ToString & " saved")
                        ToolStripButton5.Enabled = True
                        ' Turns the placeholder header made by Button1 (claim number 'O_Res') into
                        ' an 'Ortho' header for this member, keyed by the authorisation number in
                        ' TextBox4.
                        Dim xSQLHeader As String = "Update tblPAHeader Set tClaimNo = 'Ortho',tMemberNo = @tMemberNo, tLastUser = @tLastUser, dLastUpdate = @dLastUpdate where PA_Number = @PA_Number"
                        Dim cn As New SqlConnection(My.Settings.conRENVATRO)
                        Dim cmd As New SqlCommand(xSQLHeader, cn)
                        cmd.Parameters.AddWithValue("@tMemberNo", TextBox1.Text.ToString)
                        cmd.Parameters.AddWithValue("@tLastUser", My.User.Name)
                        ' The date is sent as month/day/year text with no time part.
                        cmd.Parameters.AddWithValue("@dLastUpdate", Now.ToString("MM/dd/yyyy"))
                        cmd.Parameters.AddWithValue("@PA_Number", TextBox4.Text.ToString)
                        cn.Open()
                        cmd.ExecuteNonQuery()
                        ' Closing the batch happens only when ComboBox2_Validating saw this as the
                        ' last unused detail row.
                        If xLastOne Then
                            cmd.Parameters.Clear()
                            cmd.CommandText = "Update tblBatchSummary Set tStatus = 'Closed' where tBatchNo = @tBatchNo"
                            ' With no batch selected, an empty batch number is sent, so no summary
                            ' row matches.
                            cmd.Parameters.AddWithValue("@tBatchNo", If(ComboBox2.SelectedValue, ""))
                            cmd.ExecuteNonQuery()
                        End If
                        cmd.Parameters.Clear()
                        ' Links the matched batch detail to this authorisation. Int32.Parse throws
                        ' on a non-integer TextBox4, and by then the insert and header update have
                        ' already run.
                        cmd.CommandText = "Update tblBatchDetails Set tStatus = 'Used', UsageRef = " & Int32.Parse(TextBox4.Text.ToString) & " where id = " & xBatchDetailID
                        cmd.ExecuteNonQuery()

                        cn.Close()
                        CloseDone()

                    Case "Vie"


                        ' Updates the existing record through the typed adapter; TextBox15
                        ' supplies the record id as the last argument.
                        TblMemOrthodonticsTableAdapter1.UpdatePerId(xMemDetailID, TextBox4.Text, DateTimePicker1.Value, DateTimePicker2.Value, TextBox5.Text, TextBox8.Text, TextBox9.Text, TextBox10.Text, TextBox7.Text, TextBox12.Text, TextBox13.Text, My.User.Name, Now, "iTooth", DateTimePicker3.Value, TextBox11.Text, TextBox14.Text, TextBox18.Text, TextBox15.Text)

                        MsgBox("Othodontic Authorisation number " & TextBox4.Text.ToString & " updated")

                        ' Re-locks the edit fields that ToolStripButton2 unlocked and allows
                        ' printing again.
                        TextBox4.ReadOnly = True
                        TextBox5.ReadOnly = True
                        TextBox8.ReadOnly = True
                        TextBox9.ReadOnly = True
                        TextBox7.ReadOnly = True
                        TextBox10.ReadOnly = True
                        TextBox12.ReadOnly = True
                        TextBox13.ReadOnly = True
                        TextBox3.ReadOnly = True
                        DateTimePicker2.Enabled = False
                        DateTimePicker1.Enabled = False
                        Button1.Visible = False
                        TextBox18.ReadOnly = True
                        ToolStripButton5.Enabled = True
                        ToolStripButton1.Enabled = False

                    Case "Del"
                        ' Rows.Find needs a primary key on the returned table; if TextBox15's id
                        ' is not among the member's rows, xRow is Nothing and Delete throws into
                        ' the catch.
                        Dim xRow As DataRow = TblMemOrthodonticsTableAdapter1.GetDataBy1(xMemberID).Rows.Find(CLng(TextBox15.Text))
                        xRow.Delete() : TblMemOrthodonticsTableAdapter1.Update(xRow)
                        MsgBox("Othodontic Authorisation number " & TextBox4.Text.ToString & " deleted")
                End Select


            Catch ex As Exception
                MsgBox("Error encountered when saving - See reasons below : " & vbCrLf & ex.Message.ToString, , "iTooth Messages")
            End Try
        Else
            MsgBox("Saving can not happen before the errors are corrected", , "iTooth Messages")
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Deletes the current record the same way as the Del branch of save, but delete errors are
    ''' swallowed with no message. The lookup above the Try can still throw.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim xDependantNo As String = tb_DependantID.Text
        Dim xResult As String = RenvaTro_Class.bdQuickFind(My.Settings.conRENVATRO, "nPracNo", TextBox3.Text, "tblMHCP", , , "id")
        Dim xarrResults As Object = xResult.Split("|")
        Dim xHCPDetailID As Integer = xarrResults(1)

        Try

            Dim xRow As DataRow = TblMemOrthodonticsTableAdapter1.GetDataBy1(xMemberID).Rows.Find(CLng(TextBox15.Text))
            xRow.Delete() : TblMemOrthodonticsTableAdapter1.Update(xRow)

        Catch ex As Exception
        End Try

    End Sub

    Private Sub frmMemOrthoAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim xOption As String
        ' The late-bound sender is the form itself, so this reads the caption that decides the
        ' mode.
        xOption = sender.text.ToString
        TextBox6.Text = xMemberID
        TextBox1.Enabled = False
        Label13.Enabled = False
        ' View mode skips the batch check entirely; all other modes need at least one open batch
        ' with use code 'O'.
        If xOption.ToString.StartsWith("View") Then
        Else
            'check if there are batches available
            Dim xBatchSQL = "Select tBatchNo from tblBatchSummary where tBatchUse = 'O' and tStatus = 'Open'"
            Dim cn As New SqlClient.SqlConnection(My.Settings.conRENVATRO)
            Dim da As New SqlClient.SqlDataAdapter(xBatchSQL, cn)
            Dim ds As New DataSet
            da.Fill(ds, "AvailableBatches")
            If ds.Tables("AvailableBatches").Rows.Count = 0 Then
                MsgBox("No Ortho batches are available.  Please create a batch before doing Ortho's")
                ' CloseDone turns off validation first so the batch and practice checks don't fire
                ' while the form closes.
                CloseDone()
                Exit Sub
            Else
                ComboBox2.DataSource = ds.Tables("AvailableBatches")
                ComboBox2.ValueMember = "tBatchNo"
                ' With a single open batch it is preselected and focus jumps past the combo, so
                ' ComboBox2_Validating may not have run before TextBox3 validates.
                If ds.Tables("AvailableBatches").Rows.Count = 1 Then
                    ComboBox2.SelectedValue = ds.Tables("AvailableBatches").Rows(0).Item("tBatchNo")
                    TextBox13.Focus()
                End If


            End If
        End If

        DsMember1.EnforceConstraints = False
        Dim xMemberNo As String
        Dim xSurname As String
        ' Fills by the member id in TextBox6. The scheme and scheme-table lookups below each need
        ' at least one row, or Rows.Item(0) throws out of Load.
        TblMemDetailsTableAdapter1.FillByMember(DsMember1.tblMemDetails, TextBox6.Text)
        TblMemSchemeTableAdapter1.FillByMember(DsMember1.tblMemScheme, TextBox6.Text)
        xMemberNo = DsMember1.Tables("tblMemScheme").Rows.Item(0).Item("tMemNumber")
        xSurname = DsMember1.Tables("tblMemScheme").Rows.Item(0).Item("tMM_Surname")
        TextBox1.Text = xMemberNo
        Label16.Text = xSurname
        TextBox6.Text = xMemberID

        Dim xSchemeId As String
        xSchemeId = DsMember1.Tables("tblMemScheme").Rows.Item(0).Item("FK_SchemeId")
        Me.TblSchemeTableTableAdapter1.FillBySpecificScheme(Me.DsMember1.tblSchemeTable, CLng(xSchemeId))
        Label23.Text = DsMember1.Tables("tblSchemeTable").Rows.Item(0).Item("tOtionName")

        ' Add binds the dependant list and seeds TextBox2 with the first dependant's id. Other
        ' modes only look up a display name for the id already in TextBox2, because Load does not
        ' set it on that path.
        If Strings.Left(xOption, 3) = "Add" Then
            Dim xDatatable As DataTable
            xDatatable = DsMember1.tblMemDetails
            If xDatatable IsNot Nothing Then
                With ComboBox1
                    .DataSource = xDatatable
                    .ValueMember = "id"
                    .DisplayMember = "tNames"
                End With
                TextBox2.Text = DsMember1.Tables("tblMemDetails").Rows.Item(0).Item("nDepId")
                Button1.Visible = True
            Else
                ComboBox1.Text = "Nothing in the array"
            End If
        Else
            ComboBox1.Text = TblMemDetailsTableAdapter1.funGetComboName(TextBox2.Text)
            Button1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Edit mode: unlocks the fields, enables save and disables printing until the save handler
    ''' re-locks them.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        TextBox4.ReadOnly = False
        TextBox5.ReadOnly = False
        TextBox8.ReadOnly = False
        TextBox9.ReadOnly = False
        TextBox7.ReadOnly = False
        TextBox10.ReadOnly = False
        TextBox12.ReadOnly = False
        TextBox13.ReadOnly = False
        TextBox3.ReadOnly = False
        TextBox18.ReadOnly = False
        TextBox17.ReadOnly = False
        TextBox15.ReadOnly = False
        tbStatus.ReadOnly = False
        TextBox11.ReadOnly = False
        DateTimePicker2.Enabled = True
        DateTimePicker1.Enabled = True
        DateTimePicker3.Enabled = True
        ToolStripButton1.Enabled = True
        ToolStripButton5.Enabled = False


    End Sub

    ''' <summary>
    ''' Inserts an empty pre-authorisation header and shows its new identity (from Scope_Identity in
    ''' the same batch) in TextBox4 as the authorisation number. The button and box are then
    ''' disabled so a second header cannot be created.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'first create a blank header
        Dim xSQLHeader As String = "INSERT INTO tblPAHeader (tClaimNo,tMemberNo, tLastUser, dLastUpdate) VALUES ('O_Res',@tMemberNo, @tLastUser, @dLastUpdate); SELECT Scope_Identity()"
        Dim cn As New SqlConnection(My.Settings.conRENVATRO)
        Dim XCMD As New SqlCommand(xSQLHeader, cn)
        XCMD.Parameters.AddWithValue("@tMemberNo", TextBox1.Text)
        XCMD.Parameters.AddWithValue("@tLastUser", My.User.Name)
        XCMD.Parameters.AddWithValue("@dLastUpdate", Now.ToString("MM/dd/yyyy"))
        cn.Open()
        ' ExecuteScalar returns the identity as a numeric object, narrowed here to Integer.
        Dim xHeader As Integer = XCMD.ExecuteScalar
        TextBox4.Text = xHeader

        cn.Close()
        Button1.Enabled = False
        TextBox4.Enabled = False
    End Sub

    ''' <summary>
    ''' Recomputes the covered percentage and the instalment whenever the total changes. E.g. total
    ''' 1000 and covered 250 show "25%", and with 10 in TextBox7 the instalment is (1000-250)/10 =
    ''' 75.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        If IsNumeric(TextBox8.Text) And IsNumeric(TextBox9.Text) Then
            TextBox16.Text = (CDbl(TextBox9.Text) / CDbl(TextBox8.Text) * 100).ToString + "%"
            TextBox10.Text = CStr(CalculateRepayment())
        Else
            TextBox16.Text = ""
        End If
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        If IsNumeric(TextBox8.Text) And IsNumeric(TextBox9.Text) Then
            TextBox16.Text = (CDbl(TextBox9.Text) / CDbl(TextBox8.Text) * 100).ToString + "%"
            TextBox10.Text = CStr(CalculateRepayment())
        Else
            TextBox16.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same percentage calculation for the second pair of amounts; no instalment is derived from
    ''' it.
    ''' </summary>
    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged
        If IsNumeric(TextBox12.Text) And IsNumeric(TextBox13.Text) Then
            TextBox17.Text = (CDbl(TextBox13.Text) / CDbl(TextBox12.Text) * 100).ToString + "%"
        Else
            TextBox17.Text = ""
        End If
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        If IsNumeric(TextBox12.Text) And IsNumeric(TextBox13.Text) Then
            TextBox17.Text = (CDbl(TextBox13.Text) / CDbl(TextBox12.Text) * 100).ToString + "%"
        Else
            TextBox17.Text = ""
        End If
    End Sub

    Private Sub TextBox8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox8.Validating
        DoNumValidating(sender)
    End Sub

    Private Sub TextBox9_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox9.Validating
        DoNumValidating(sender)
    End Sub

    Private Sub TextBox10_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox10.Validating
        DoNumValidating(sender)
    End Sub

    Private Sub TextBox11_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox11.Validating
        DoNumValidating(sender)
    End Sub

    Private Sub TextBox12_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox12.Validating
        DoNumValidating(sender)
    End Sub

    Private Sub TextBox13_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox13.Validating
        DoNumValidating(sender)
    End Sub

    Private Sub TextBox14_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox14.Validating
        DoNumValidating(sender)
    End Sub
    Private Sub TextBox7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox7.Validating
        DoNumValidating(sender)
        TextBox10.Text = CalculateRepayment()
    End Sub
    ''' <summary>
    ''' Marks or clears an ErrorProvider message on the given box. Focus is never cancelled, so an
    ''' invalid value can still be left and saved; empty text counts as non-numeric.
    ''' </summary>
    Private Sub DoNumValidating(ByVal xObj As Object)
        Dim xString As String
        xString = xObj.Text
        If IsNumeric(xString) Then
            ErrorProvider1.SetError(xObj, "")
        Else
            ErrorProvider1.SetError(xObj, "Must enter a valid member number")
        End If

    End Sub

    ''' <summary>
    ''' Builds the provider letter. The first row of the practice address query and of the ortho
    ''' record are copied column by column into lists, so the letter builder relies on the SELECT
    ''' column order.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        'Print the letter
        'first fetch the data required
        Dim xSQLHCP As String = "Select tTitle, NameofPractice, nPracNo, tPosAd1, tPosAd2, tPosAd3, tPosAd4, tPosCode,tPracticeName FROM lstHCPAddress where npracno = @nPracNo"
        Dim cn As New SqlConnection(My.Settings.conRENVATRO)
        Dim da1 As New SqlDataAdapter(xSQLHCP, cn)
        da1.SelectCommand.Parameters.AddWithValue("@nPracNo", TextBox3.Text.ToString)
        Dim ds1 As New DataSet
        da1.Fill(ds1, "HCP")
        Dim i1 As Integer
        Dim HCP As New ArrayList
        For i1 = 0 To ds1.Tables("HCP").Columns.Count - 1
            ' Rows.Item(0) requires the practice number to be found in lstHCPAddress; otherwise
            ' the handler throws.
            HCP.Add(ds1.Tables("HCP").Rows.Item(0).Item(i1))
        Next
        Dim xSQL As String = "Select * from tblMemOrthodontics where id = @id"
        Dim da2 As New SqlDataAdapter(xSQL, cn)
        ' The record comes from the shared xOrthoID value, not from this form's combo or text
        ' boxes.
        da2.SelectCommand.Parameters.AddWithValue("@id", xOrthoID)
        da2.Fill(ds1, "Ortho")
        Dim i2 As Integer
        Dim Ortho As New ArrayList
        For i2 = 0 To ds1.Tables("Ortho").Columns.Count - 1
            Ortho.Add(ds1.Tables("Ortho").Rows.Item(0).Item(i2))
        Next
        Dim HCPCopy As New ArrayList
        Dim MemberCopy As New ArrayList
        Dim xFilename As String
        ' Output name pattern: O_<member no>_<yyyyMMdd of DateTimePicker3>_<practice no>.docx
        ' inside the letters folder.
        xFilename = My.Settings.strProvLetters + "O_" + TextBox1.Text + "_" + DateTimePicker3.Value.ToString("yyyyMMdd") + "_" + TextBox3.Text + ".docx"
        Dim xInput As String = My.Settings.strTemplateFolder
        Dim xOutput As String = My.Settings.strProvLetters
        HCPCopy.Add(TextBox1.Text)
        HCPCopy.Add(TextBox3.Text)
        HCPCopy.Add(ComboBox1.Text)
        HCPCopy.Add(DateTimePicker3.Value.ToShortDateString)
        HCPCopy.Add(TextBox16.Text)
        HCPCopy.Add(Label23.Text.ToString)


        ' MemberCopy is passed empty; HCPCopy carries member, practice, dependant, date,
        ' percentage and scheme option name in that order.
        iToothSharedCode.WordDocCreator.CreateOrthoProviderLetter(HCP, Ortho, HCPCopy, MemberCopy, xFilename, xInput, xOutput)
        Me.Close()


    End Sub

    ''' <summary>
    ''' Reverse of the percentage display: "25%" with total 1000 sets TextBox9 to 1000*0.25 = 250,
    ''' then recomputes the instalment. Unparseable input is ignored.
    ''' </summary>
    Private Sub TextBox16_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox16.Validating
        Try
            Dim xPercent As Decimal = CDec(TextBox16.Text.ToString.Replace("%", ""))
            TextBox9.Text = CDbl(TextBox8.Text) * Decimal.Divide(xPercent, 100)
            TextBox10.Text = CalculateRepayment()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns (total - covered) / instalment count. Non-numeric text or a zero count makes the
    ''' conversion to Decimal throw, and -1 is returned instead.
    ''' </summary>
    Private Function CalculateRepayment() As Decimal
        Try
            Dim xExcess As Decimal = CDbl(TextBox8.Text) - CDbl(TextBox9.Text)
            Dim xRepayment As Decimal = xExcess / CDbl(TextBox7.Text)
            Return xRepayment
        Catch ex As Exception
            Return -1
        End Try
    End Function


    ''' <summary>
    ''' Copies the selected dependant's nDepID into TextBox2 through the late-bound row of the bound
    ''' item, keeping TextBox2 in step for the batch match in TextBox3_Validating.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        If DsMember1.tblMemOrthodontics.Rows.Count > 0 Then
            ComboBox1.SelectedValue = DsMember1.tblMemOrthodontics.FK_DependantIDColumn
        End If
        If ComboBox1.SelectedItem Is Nothing = False Then
            TextBox2.Text = ComboBox1.SelectedItem.row.nDepID
        End If
    End Sub


    ''' <summary>Closes a form whose job is done: under Mono closing validates every box, and the batch checks no longer apply.</summary>
    Private Sub CloseDone()
        ' Only these two controls have Validating handlers that can cancel, prompt or close, so
        ' they are the ones switched off.
        ComboBox2.CausesValidation = False
        TextBox3.CausesValidation = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only Add mode checks batches. An empty selection cancels leaving the combo; otherwise the
    ''' batch's unused detail rows are reloaded into dsPublic.
    ''' </summary>
    Private Sub ComboBox2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ComboBox2.Validating
        If Strings.Left(Me.Text, 3) <> "Add" Then Exit Sub
        If Len(ComboBox2.SelectedValue.ToString) > 0 Then
            ' Clearing first stops Fill from adding this batch's rows to tables left over from an
            ' earlier validation, so the counts reflect only the current batch.
            dsPublic.Tables.Clear()
            Dim xBatchDetailSQL = "SELECT *  FROM [db_ITooth_Prod].[dbo].[tblBatchDetails] Where tBatchno = @tBatchNo and tStatus Is Null"
            Dim cn As New SqlConnection(My.Settings.conRENVATRO)
            Dim da As New SqlDataAdapter(xBatchDetailSQL, cn)
            da.SelectCommand.Parameters.AddWithValue("@tBatchNo", ComboBox2.SelectedValue.ToString)
            da.Fill(dsPublic, "BatchDetails")
            Dim xBatchAvailable As Integer = dsPublic.Tables("BatchDetails").Rows.Count
            'get the number of ortho's recorded for this batch
            da.SelectCommand.CommandText = "Select * from tblMemOrthodontics where tBatchNo = @tBatchNo"
            da.Fill(dsPublic, "Ortho")
            Dim xBatchUsed As Integer = dsPublic.Tables("Ortho").Rows.Count

            ' BatchDetails holds only the unused detail rows, so when one is left this save takes
            ' the last slot and the Add branch closes the batch.
            If xBatchAvailable = 1 Then
                xLastOne = True
            Else
                xLastOne = False
            End If
        Else
            MsgBox("You must select a batch")
            e.Cancel = True
        End If
    End Sub


    ''' <summary>
    ''' Add mode only, and only once a practice number is typed; loads the batch details first if
    ''' the combo was never validated.
    ''' </summary>
    Private Sub TextBox3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox3.Validating
        If Len(TextBox3.Text) = 0 Or Strings.Left(Me.Text, 3) <> "Add" Then
            Exit Sub
        End If
        If dsPublic.Tables("BatchDetails") Is Nothing Then ComboBox2_Validating(ComboBox2, e)
        Dim xResult As Boolean = False
        Dim xRow As DataRow
        ' BatchDetails comes from ComboBox2_Validating. If several rows match,
        ' the last one's id is kept and later used to mark that detail row Used on save.
        For Each xRow In dsPublic.Tables("BatchDetails").Rows
            ' All three keys are compared against the form: member number in TextBox1, practice in
            ' TextBox3, dependant id in TextBox2.
            If xRow.Item("tMemberNo") = TextBox1.Text And xRow.Item("nPracNo") = TextBox3.Text _
            And xRow.Item("nDepId") = TextBox2.Text Then
                xResult = True
                xBatchDetailID = xRow.Item("id")
            End If
        Next
        If xResult = False Then
            ' Cancel closes the whole form; OK clears the match and keeps focus in the practice
            ' box.
            Dim xMsgAnswer As DialogResult = MsgBox("The currently selected member/practice record does not exist in the batch", MsgBoxStyle.OkCancel)
            If xMsgAnswer = Windows.Forms.DialogResult.Cancel Then
                Me.Close()
            Else
                xBatchDetailID = Nothing
                e.Cancel = True
            End If
        End If
    End Sub
End Class
