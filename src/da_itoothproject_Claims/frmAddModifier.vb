Namespace da_itoothproject_Claims
    ''' <summary>
    ''' Modifier codes per tariff (tblModifier): Find lists a tariff's modifiers (only those active
    ''' on the date when it is ticked); Add, Delete and edits in the grid are written by Save.
    ''' </summary>
    Public Class frmAddModifier

        Private Sub frmAddModifier_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Loads every modifier row; Find later narrows or reloads them.
            Me.TblModifierTableAdapter.Fill(Me.DsTariffAdd.tblModifier)
        End Sub

        Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
            ' With the date ticked, FillByTariff loads the rows for the code on that date.
            ' Unticked, all rows are reloaded and only the filter below narrows them.
            If dtpDate.Checked Then
                Me.TblModifierTableAdapter.FillByTariff(Me.DsTariffAdd.tblModifier, txtTariffCode.Text, dtpDate.Value.Date)
            Else
                Me.TblModifierTableAdapter.Fill(Me.DsTariffAdd.tblModifier)
            End If
            ' The filter is applied in both cases. An empty code clears it, and quotes are doubled
            ' so a code containing ' still gives a valid filter literal.
            Me.TblModifierBindingSource.Filter = If(txtTariffCode.Text = "", Nothing, "tTariffCode = '" & txtTariffCode.Text.Replace("'", "''") & "'")
        End Sub

        Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
            Dim r As DataRow = Me.DsTariffAdd.tblModifier.NewRow
            r("tTariffCode") = txtTariffCode.Text
            ' Active from today to the end of the year, as tariff periods run.
            r("dActiveDate") = Today
            ' A modifier added in any month runs from today to 31 December of the current year.
            r("dInactiveDate") = DateSerial(Today.Year, 12, 31)
            Me.DsTariffAdd.tblModifier.Rows.Add(r)
            ' Moves the grid to the new row so it is the one edited next.
            Me.TblModifierBindingSource.Position = Me.TblModifierBindingSource.Find("id", r("id"))
        End Sub

        Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
            ' This only removes or marks the row in the table; nothing reaches the database until
            ' Save.
            If Me.TblModifierBindingSource.Current IsNot Nothing Then Me.TblModifierBindingSource.RemoveCurrent()
        End Sub

        Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
            Me.Validate()
            Me.TblModifierBindingSource.EndEdit()
            For Each r As DataRow In Me.DsTariffAdd.tblModifier.Rows
                ' Leaves unchanged and deleted rows alone, because a deleted row's fields cannot
                ' be written.
                If r.RowState = DataRowState.Added OrElse r.RowState = DataRowState.Modified Then
                    ' Setting these values keeps the row's Added or Modified state, so Update
                    ' still inserts or updates it.
                    r("tLogActivity") = If(r.RowState = DataRowState.Added, "Added", "Edited")
                    r("tLogUser") = My.User.Name
                    r("dLogDate") = Today
                End If
            Next
            Me.TblModifierTableAdapter.Update(Me.DsTariffAdd.tblModifier)
            MsgBox("Modifier codes saved")
        End Sub
    End Class
End Namespace
