' Loads scheme, value-list and rule data into a typed dataset when the form opens, then adds
' filter-status display, Excel export, refresh and delete handling to the rule grid. The load
' handler fills the lookup tables before the rule view, then refills the rule view for the scheme
' that is current. The Delete key and the context-menu delete both go through DeleteMultipleRows.
' The Escape key cancels the pending edit on the rule binding source.
Partial Public Class frmRuleMainGrid
    Inherits System.Windows.Forms.Form

    Private Sub frmRuleMainGrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Constraints are switched off before filling, so the tables can load in any order without
        ' raising constraint errors for rows whose related rows are not loaded yet.
        DsRules.EnforceConstraints = False
        LstSchemesTableAdapter.Fill(DsRules.lstSchemes)
        TblValueListTableAdapter1.FillByScheme(DsRules.tblValueList)

        TblSchemeTableTableAdapter.Fill(DsRules.tblSchemeTable)

        LstRuleViewTableAdapter.Fill(DsRules.lstRuleView)

        'Fill first view a table is selected
        If bsScheme.Current IsNot Nothing Then
            ' When a scheme is current, the rule view is filled again using that scheme's id, so
            ' the grid opens on the selected scheme's rules.
            Dim row As DataRow = CType(bsScheme.Current, DataRowView).Row
            Dim sId As String = row("id")
            LstRuleViewTableAdapter.FillByScheme(DsRules.lstRuleView, sId)
        End If

        Me.Location = New Point(0, 0)
    End Sub


    Private Sub dataGridView3_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) _
        Handles DataGridView3.DataBindingComplete
        Dim filterStatus As String = _
            DataGridViewAutoFilter.DataGridViewAutoFilterColumnHeaderCell.GetFilterStatus(DataGridView3)
        ' An empty status hides both labels; otherwise the status text is shown beside the link
        ' that clears the filter.
        If String.IsNullOrEmpty(filterStatus) Then
            ShowAllLabel.Visible = False
            FilterStatusLabel.Visible = False
        Else
            ShowAllLabel.Visible = True
            FilterStatusLabel.Visible = True
            FilterStatusLabel.Text = filterStatus
        End If
    End Sub

    Private Sub showAllLabel_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles ShowAllLabel.Click

        DataGridViewAutoFilter.DataGridViewAutoFilterColumnHeaderCell.RemoveFilter(DataGridView3)
    End Sub

    Private Sub ts_Export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Export.Click
        ExportTo()
    End Sub

    Private Sub ExportTo()
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application
        xlApp.Visible = True
        Dim xlBook As Microsoft.Office.Interop.Excel.Workbook = xlApp.Workbooks.Add
        Dim xlSheet As Microsoft.Office.Interop.Excel.Worksheet = xlBook.ActiveSheet
        ' Excel cells are 1-based and row 1 holds the headers, so grid column i goes to sheet
        ' column i+1 and grid row r goes to sheet row r+2. For example, grid row 0 lands on sheet
        ' row 2.
        For i = 0 To DataGridView3.Columns.Count - 1 Step 1
            xlSheet.Cells(1, i + 1).Value = DataGridView3.Columns(i).HeaderText
            xlSheet.Cells(1, i + 1).font.bold = True
        Next
        'Build Details
        Dim rowCount As Integer
        rowCount = DataGridView3.Rows.Count()
        Dim row, col As Integer
        For row = 0 To DataGridView3.Rows.Count() - 1 Step 1
            For col = 0 To DataGridView3.Columns.Count() - 1 Step 1
                ' The new-row placeholder, if the grid has one, is not exported.
                If Not DataGridView3.Rows(row).IsNewRow Then
                    xlSheet.Cells(row + 2, col + 1).value = DataGridView3.Item(col, row).Value.ToString
                End If
            Next
        Next

        xlApp.Visible = True
        xlApp.UserControl = True
    End Sub

    Private Sub ts_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Refresh.Click
        ' Commits the current row's pending edit before Fill reloads the table. This Fill has no
        ' scheme argument, unlike the FillByScheme call in the load handler.
        Me.BindingContext(LstRuleViewBindingSource1.DataSource, "lstRuleView").EndCurrentEdit()
        LstRuleViewTableAdapter.Fill(DsRules.lstRuleView)
        DataGridView3.Refresh()
        DataGridView3.Parent.Refresh()
    End Sub

    Private Sub cmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cm_Delete.Click
        DeleteMultipleRows()
    End Sub

    Private Sub DataGridView3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3.KeyDown
        Dim k = e.KeyValue.ToString()
        Dim key As Keys = e.KeyCode
        Select Case key
            Case Keys.Delete
                DeleteMultipleRows()
            Case Keys.Escape
                ' Discards the uncommitted changes on the current rule row.
                LstRuleViewBindingSource1.CancelEdit()
            Case Else
        End Select
    End Sub
End Class
