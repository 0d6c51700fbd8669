Partial Public Class frmRuleMainGrid
    ''' <summary>Scheme Maintenance > View / Edit: the scheme grid edits tblSchemeTable until Save; Add New adds a blank scheme to it.</summary>
    Private Sub ViewEditToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewEditToolStripMenuItem.Click
        ' While the grid is bound to this edit source, ts_save is visible. ts_save_Click hides it
        ' again after a successful save.
        DataGridView2.DataSource = LstRuleViewBindingSource2
        ts_save.Visible = True
    End Sub

    Private Sub AddNewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddNewToolStripMenuItem.Click
        ' Rebinds first, so the new row lands in the source the grid is editing.
        ViewEditToolStripMenuItem.PerformClick()
        DsRules.tblSchemeTable.Rows.Add(DsRules.tblSchemeTable.NewRow())
        DataGridView2.CurrentCell = DataGridView2.Rows(LstRuleViewBindingSource2.Count - 1).Cells(0)
    End Sub

    Private Sub ts_save_Click(sender As Object, e As EventArgs) Handles ts_save.Click
        ' The cell edit is committed before the source edit is ended. Otherwise the last value
        ' typed would not reach the row that Update sends.
        DataGridView2.EndEdit()
        LstRuleViewBindingSource2.EndEdit()
        Try
            TblSchemeTableTableAdapter.Update(DsRules.tblSchemeTable)
        Catch ex As Exception
            ' On failure the grid stays in edit mode with Save visible, so the user can correct
            ' the rows and save again.
            MsgBox("Ooops - " & ex.Message.ToUpper)
            Exit Sub
        End Try
        DataGridView2.DataSource = bsScheme
        ts_save.Visible = False
        RefreshScheme()
    End Sub

    Private Sub cm_Edit_Click(sender As Object, e As EventArgs) Handles cm_Edit.Click
        ' True selects the cell's whole text when editing starts.
        DataGridView3.BeginEdit(True)
    End Sub

    Private Sub ts_quit_Click(sender As Object, e As EventArgs) Handles ts_quit.Click
        Me.Close()
    End Sub
End Class
