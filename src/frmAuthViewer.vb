' Shows batch summaries in one grid and the selected batch's lines in a second grid, both bound to
' DataViews over the same dataset. Load fills both tables, then sets the summary filter and sort
' before binding and filtering the detail view. The checkbox narrows the summary filter, and
' selection changes re-filter the details by batch number. DataGridView1 is bound before
' DataGridView2, so selection events raised during that first binding are skipped by the
' DataSource check.
Imports DataGridViewAutoFilter
Imports System.Data.SqlClient

Public Class frmAuthViewer

    Private Sub frmAuthViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblBatchDetailsTableAdapter.Fill(Me.DsBatch11.tblBatchDetails)
        Me.TblBatchSummaryTableAdapter1.FillByType(Me.DsBatch11.tblBatchSummary)
        Dim v As DataView = Me.DsBatch11.tblBatchSummary.DefaultView
        Me.DataGridView1.DataSource = v
        ' Both open and closed batches show until CheckBox1 narrows this to open ones.
        v.RowFilter = "tStatus = 'Open' or tStatus = 'Closed'"
        v.Sort = "nBatchNo Desc"
        ' Of the summary columns, only the batch number and status stay visible.
        For Each c As DataGridViewColumn In Me.DataGridView1.Columns
            If c.DataPropertyName.ToString = "tBatchNo" Or c.DataPropertyName.ToString = "tStatus" Then
                c.Visible = True
            Else
                c.Visible = False
            End If
        Next
        Dim vD As DataView = Me.DsBatch11.tblBatchDetails.DefaultView
        Me.DataGridView2.DataSource = vD
        ' After the descending sort, v(0) is the highest nBatchNo, so the newest batch's lines
        ' show first; with no batch, no lines.
        vD.RowFilter = "tBatchNo = '" & If(v.Count > 0, v(0).Item("tBatchNo"), "") & "'"
        Me.DataGridView2.Tag = "Created"
        For Each col As DataGridViewColumn In Me.DataGridView2.Columns
            ' Columns at positions 0 to 3 are hidden and all later ones are shown.
            If col.Index > 3 Then
                col.Visible = True
            Else
                col.Visible = False
            End If
        Next
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If Me.CheckBox1.Checked Then
            ' DataSource is accessed late-bound and holds the DataView set in Load.
            Me.DataGridView1.DataSource.RowFilter = "tStatus = 'Open'"
        Else
            Me.DataGridView1.DataSource.RowFilter = "tStatus = 'Open' or tStatus = 'Closed'"
        End If
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged

        If Not (Me.DataGridView1.CurrentRow Is Nothing) And Not (Me.DataGridView2.DataSource Is Nothing) Then
            ' The batch number is read by cell position, so reordering summary columns changes the
            ' filter value.
            Dim tBatchNo As String = Me.DataGridView1.CurrentRow.Cells(5).Value
            Me.DataGridView2.DataSource.RowFilter = "tBatchNo = '" & tBatchNo & "'"
        End If
    End Sub

    ''' <summary>
    ''' Opens the line's ortho record in frmMemOrthoAdd in view mode, as frmMember's orthodontics grid
    ''' does. A used line's UsageRef is the authorisation number the record was saved with (tAuth).
    ''' </summary>
    Private Sub DataGridView2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseDoubleClick
        ' A line with a null UsageRef has no record to open.
        If Me.DataGridView2.CurrentRow Is Nothing OrElse IsDBNull(Me.DataGridView2.CurrentRow.Cells("UsageRef").Value) Then Exit Sub
        Dim t As New DataTable
        Dim da As New SqlDataAdapter("SELECT * FROM tblMemOrthodontics WHERE tAuth = @tAuth", My.Settings.conRENVATRO)
        da.SelectCommand.Parameters.AddWithValue("@tAuth", CStr(Me.DataGridView2.CurrentRow.Cells("UsageRef").Value))
        da.Fill(t)
        If t.Rows.Count = 0 Then Exit Sub
        ' If several records share tAuth, only the first is shown.
        Dim r As DataRow = t.Rows(0)
        ' xMemberID is assigned before ShowRecord is called.
        xMemberID = MNS(r("FK_MemberID"))
        frmMemOrthoAdd.ShowRecord(r, MNS(Me.DataGridView2.CurrentRow.Cells("nPracNo").Value))
    End Sub
End Class
