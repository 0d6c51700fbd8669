Partial Public Class frmAddRule
    ''' <summary>Add New Records: a blank record at the end of the grid, to be typed or pasted into.</summary>
    Private Sub tsmiAddNew_Click(sender As Object, e As EventArgs) Handles tsmiAddNew.Click
        DsRules.lstRuleDetails.Rows.Add(DsRules.lstRuleDetails.NewRow())
        DataGridView1.CurrentCell = DataGridView1.Rows(rdBindingSource.Count - 1).Cells(TbRuleCodeDataGridViewTextBoxColumn.Index)
    End Sub

    ''' <summary>Copy and Paste: the row menu (Copy, Paste, Delete).</summary>
    Private Sub tsmiCopy_Click(sender As Object, e As EventArgs) Handles tsmiCopy.Click
        cm_AddRule.Show(DataGridView1, DataGridView1.PointToClient(MousePosition))
    End Sub

    Private Sub ShowAllLabel_Click(sender As Object, e As EventArgs) Handles ShowAllLabel.Click
        DataGridViewAutoFilter.DataGridViewAutoFilterColumnHeaderCell.RemoveFilter(DataGridView1)
    End Sub

    ''' <summary>Mono's combo cell takes the scheme text shown for its id and fails: the cell takes the id picked.</summary>
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        Dim cb As ComboBox = TryCast(DataGridView1.EditingControl, ComboBox)
        If e.ColumnIndex <> tSchemeCode.Index OrElse cb Is Nothing Then Exit Sub
        Dim id As Object = cb.SelectedValue
        DataGridView1.CancelEdit()
        DataGridView1(e.ColumnIndex, e.RowIndex).Value = id
    End Sub
End Class
