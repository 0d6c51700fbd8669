''' <summary>
''' Edits scheme limit rows in a grid bound to a typed dataset, showing only the rows whose
''' tSchemeCode matches the scheme picked in a combo box that is filled from tblSchemeTable. On load
''' the limit table is filled with constraints switched off, then the combo is filled and the grid
''' is filtered for the first scheme shown. RowValidating checks a row in a chain: scheme code,
''' option for that scheme (which also sets FK_SchemeID), tariff code, Parm1 to Parm4, then message
''' code; the first failure cancels validation and leaves its text in ErrorText. RowValidated and
''' UserDeletedRow both write the whole limit table back through its table adapter. A row's
''' ErrorText also carries the Delete key's cancel choice from KeyDown to UserDeletingRow.
''' </summary>
Public Class frmSchemeLimit
    ''' <summary>
    ''' Holds the "Schemes" table used both as the combo's data source and as the list RowValidating
    ''' checks scheme codes against; it is its only table, so Tables(0) is always that one.
    ''' </summary>
    Dim ds As New DataSet

    Private Sub frmSchemeLimit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Lets tables be filled one at a time without the dataset raising constraint errors
            ' for rows whose related data has not been loaded.
            Me.DsSchemeLimit1.EnforceConstraints = False

            Me.TblSchemeLimitTableAdapter1.Fill(Me.DsSchemeLimit1.tblSchemeLimit)

            FillSchemeCombo()
        Catch ex As Exception
            ' Any failure during load, including in FillSchemeCombo, is only shown to the user and
            ' the form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub FillSchemeCombo()
        ComboBox1.Items.Clear()
        Dim queryString As String = _
            "Select Distinct tSchemeCode, tSchemeName from tblSchemeTable"
        Dim connection As New SqlClient.SqlConnection( _
            My.Settings.conRENVATRO)
        Dim adapter As New SqlClient.SqlDataAdapter(queryString, connection)

        ' The adapter opens and closes the connection itself because it is passed closed.
        adapter.Fill(ds, "Schemes")

        ComboBox1.DataSource = ds.Tables(0)
        ComboBox1.DisplayMember = "tSchemeName"
        ComboBox1.ValueMember = "tSchemeCode"
        ' Setting the index in code does not raise SelectionChangeCommitted, so it is called here
        ' to filter the grid for the scheme shown.
        ComboBox1.SelectedIndex = Math.Min(1, ComboBox1.Items.Count - 1)
        ' With five schemes the index is 1, the second scheme; with one scheme it is 0; with none
        ' it is -1, the call is skipped and the grid stays unfiltered.
        If ComboBox1.SelectedIndex >= 0 Then ComboBox1_SelectionChangeCommitted(ComboBox1, EventArgs.Empty)
    End Sub

    Private Sub ComboBox1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted
        TblSchemeLimitBindingSource.Filter = "tSchemeCode = '-1'"
        Dim SchemeCode As String
        SchemeCode = CType(ComboBox1.SelectedValue, String)
        ' Single quotes are doubled for the filter expression, so a code O'B becomes 'O''B'.
        TblSchemeLimitBindingSource.Filter = "tSchemeCode = '" & SchemeCode.Replace("'", "''") & "'"

    End Sub
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

        ' Handling DataError stops the grid's default error dialog, and Cancel keeps the bad cell
        ' value from being committed.
        e.Cancel = True

    End Sub
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown

        If e.KeyCode = Keys.Delete Then
            Dim actDelete As MsgBoxResult
            actDelete = MsgBox("This record will be deleted.  Are you sure?", MsgBoxStyle.OkCancel)
            If actDelete = MsgBoxResult.Ok Then
                ' The row is saved in UserDeletedRow once the grid has removed it.
            Else
                ' This ErrorText is what UserDeletingRow reads to cancel the deletion; on Ok
                ' nothing is set, so the grid goes on to delete the row.
                DataGridView1.CurrentRow.ErrorText = "Dont delete"

            End If
        End If

    End Sub

    Private Sub DataGridView1_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowValidated
        ' Sends every pending change in tblSchemeLimit, not only this row; it runs only after
        ' RowValidating has not cancelled.
        TblSchemeLimitTableAdapter1.Update(DsSchemeLimit1.tblSchemeLimit)


    End Sub
    Private Sub DataGridView1_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.RowValidating
        ' The new-row placeholder is not validated; the checks use CurrentRow, not the row index
        ' passed in e.
        If DataGridView1.CurrentRow.Index < 0 Or DataGridView1.CurrentRow.IsNewRow Then
            Exit Sub
        End If

        Dim i As Integer
        Dim strSchemeCode As String
        strSchemeCode = RenvaTro_Class.MNS(DataGridView1.CurrentRow.Cells("tSchemeCode").Value)
        Dim strFundFound As String
        strFundFound = String.Empty
        For i = 0 To ds.Tables(0).Rows.Count - 1

            If strSchemeCode = ds.Tables(0).Rows(i)("tSchemeCode") Then strFundFound = "OK"
        Next
        ' strFundFound is the pass flag for each stage; every later stage runs only when it is
        ' "OK" and clears it first, so only the first failing stage's message is left.
        If strFundFound = "" Then
            e.Cancel = True
            DataGridView1.CurrentRow.ErrorText = "Fund number entered is incorrect.  Correct or press Esc to cancel"

        Else
            DataGridView1.CurrentRow.ErrorText = ""

        End If

        If Not String.IsNullOrEmpty(strFundFound) Or strFundFound = "OK" Then
            strFundFound = String.Empty
            Dim strOptionCode As String
            strOptionCode = RenvaTro_Class.MNS(DataGridView1.CurrentRow.Cells("OptionCode").Value)
            With Me.TblSchemeTableTableAdapter1
                ' Reloads from the database, on each validation, the options of the scheme just
                ' entered.
                .FillBySelectedScheme(Me.DsSchemeLimit1.tblSchemeTable, strSchemeCode)
            End With
            For i = 0 To DsSchemeLimit1.tblSchemeTable.Rows.Count - 1

                ' If several options match, FK_SchemeID ends up with the id of the last matching
                ' row.
                If strOptionCode = DsSchemeLimit1.tblSchemeTable.Rows(i)("tOption") Then
                    strFundFound = "OK"
                    ' update the parent key
                    DataGridView1.CurrentRow.Cells("FK_SchemeID").Value = DsSchemeLimit1.tblSchemeTable.Rows(i)("id")
                End If


            Next
            If strFundFound = "" Then
                e.Cancel = True
                DataGridView1.CurrentRow.ErrorText = "Option number entered is incorrect.  Correct or press Esc to cancel"

            Else
                DataGridView1.CurrentRow.ErrorText = ""

            End If
        End If

        If Not String.IsNullOrEmpty(strFundFound) Or strFundFound = "OK" Then
            strFundFound = String.Empty
            Dim strTariffCode As String
            strTariffCode = RenvaTro_Class.MNS(DataGridView1.CurrentRow.Cells("dgv_tTariffCode").Value)
            ' The full tariff list is fetched again on every row validation.
            LstDistinctTariffTableAdapter1.Fill(Me.DsSchemeLimit1.lstDistinctTariff)
            For i = 0 To DsSchemeLimit1.lstDistinctTariff.Rows.Count - 1

                If strTariffCode = DsSchemeLimit1.lstDistinctTariff.Rows(i)("tTariffCode") Then strFundFound = "OK"

            Next
            If strFundFound = "" Then
                e.Cancel = True
                DataGridView1.CurrentRow.ErrorText = "Tariff code entered is incorrect.  Correct or press Esc to cancel"

            Else
                DataGridView1.CurrentRow.ErrorText = ""

            End If
        End If
        If Not String.IsNullOrEmpty(strFundFound) Or strFundFound = "OK" Then
            strFundFound = String.Empty
            'Now check Parm1 to 4
            For i = 0 To 3

                Select Case i
                    Case 0
                        Dim strTempParm1 As String = RenvaTro_Class.MNS(DataGridView1.CurrentRow.Cells("dgv_tParm1").Value)
                        ' Parm1 and Parm2 only need to be numeric, so "12.5" passes and "abc"
                        ' stops the loop.
                        If IsNumeric(strTempParm1) Then strFundFound = "OK"

                        If strFundFound = "" Then Exit For
                    Case 1
                        strFundFound = ""
                        Dim strTempParm2 As String = RenvaTro_Class.MNS(DataGridView1.CurrentRow.Cells("dgv_tParm2").Value)
                        If IsNumeric(strTempParm2) Then strFundFound = "OK"

                        If strFundFound = "" Then Exit For
                    Case 2
                        strFundFound = ""
                        Dim strTempParm3 As String = RenvaTro_Class.MNS(DataGridView1.CurrentRow.Cells("dgv_tParm3").Value)
                        Dim a_OptList As New ArrayList
                        a_OptList.Add("Day")
                        a_OptList.Add("Week")
                        a_OptList.Add("Month")
                        a_OptList.Add("Year")

                        ' ArrayList.Contains compares exactly, so "Day" passes but "day" or " Day"
                        ' fails.
                        If a_OptList.Contains(strTempParm3) Then
                            strFundFound = "OK"

                        End If
                        If strFundFound = "" Then Exit For
                    Case 3
                        strFundFound = ""
                        Dim strTempParm4 As String = RenvaTro_Class.MNS(DataGridView1.CurrentRow.Cells("dgv_tParm4").Value)
                        Dim a_OptList As New ArrayList
                        a_OptList.Add("Dep")
                        a_OptList.Add("Tooth")
                        ' Only "Dep" or "Tooth" is accepted, case included.
                        If a_OptList.Contains(strTempParm4) Then
                            strFundFound = "OK"

                        End If
                        If strFundFound = "" Then Exit For

                End Select

            Next
            If strFundFound = "" Then
                e.Cancel = True
                ' Exit For leaves i at the failing index, so Parm2 = "abc" exits with i = 1 and
                ' the text names Parm2.
                DataGridView1.CurrentRow.ErrorText = "Parameter (Parm" & i + 1 & ") values entered is incorrectly.  Correct or press Esc to cancel"

            Else
                DataGridView1.CurrentRow.ErrorText = ""

            End If
        End If
        If Not String.IsNullOrEmpty(strFundFound) Or strFundFound = "OK" Then
            strFundFound = String.Empty
            Dim strMesCode As String
            ' Trimming makes a blank-only entry count as empty, which leaves the flag empty and
            ' fails the row.
            strMesCode = RenvaTro_Class.MNS(Me.DataGridView1.CurrentRow.Cells("dgv_tNormalMessage").Value).Trim
            If Not String.IsNullOrEmpty(strMesCode) Then
                Me.TblValueListTableAdapter1.FillBySLOnly(Me.DsSchemeLimit1.tblValueList)
                Dim a_ValueList As New ArrayList
                For Each dr As DataRow In Me.DsSchemeLimit1.tblValueList.Rows
                    a_ValueList.Add(dr("tDes1"))

                Next
                ' The trimmed entry must equal one tDes1 value from the rows FillBySLOnly loaded;
                ' the list values themselves are not trimmed.
                If a_ValueList.Contains(strMesCode) Then strFundFound = "OK"

            End If

            If strFundFound = "" Then
                e.Cancel = True
                DataGridView1.CurrentRow.ErrorText = "A message code must be entered.  Correct or press Esc to cancel"

            Else
                DataGridView1.CurrentRow.ErrorText = ""

            End If
        End If

    End Sub

    Private Sub DataGridView1_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles DataGridView1.UserDeletingRow
        ' Any non-empty ErrorText on the current row, whether set by the Delete key's Cancel or by
        ' a failed validation, blocks this deletion and is then cleared.
        If DataGridView1.CurrentRow.ErrorText <> "" Then
            e.Cancel = True
            DataGridView1.CurrentRow.ErrorText = ""

        End If
    End Sub

    Private Sub DataGridView1_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridView1.UserDeletedRow
        ' The grid's removal marked the row deleted in tblSchemeLimit, so Update removes it from
        ' the database along with any other pending changes.
        TblSchemeLimitTableAdapter1.Update(DsSchemeLimit1.tblSchemeLimit)
        MsgBox("Deleted")
    End Sub

End Class
