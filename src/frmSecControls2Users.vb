''' <summary>
''' Lets a user be granted menu entries by copying rows from the role-to-control grid into a
''' per-user table. Picking a user in the combo box loads that user's rows. Each selection in the
''' first grid appends one to three rows to the dataset. The toolbar button then sorts those rows,
''' drops adjacent duplicates and writes the changes to the database.
''' </summary>
Public Class frmSecControls2Users

    Private Sub frmSecControls2Users_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ControlsToRolesTableAdapter.Fill(Me.DsSecurity.ControlsToRoles)
        Me.UsersTableAdapter1.Fill(Me.DsSecurity.Users)
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Filters by the combo box text, so the rows shown and later saved belong to the user
        ' named there.
        Me.ControlsToUsersTableAdapter.FillByUserName(Me.DsSecurity.ControlsToUsers, Me.ComboBox1.Text)
    End Sub
    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' Runs on every selection change, so moving the selection back to an entry adds its rows
        ' again; the save button removes such repeats.
        If sender.selectedrows.count > 0 Then
            ' A DBNull cell converts to an empty string, which the IsNullOrEmpty checks below
            ' treat as an absent sub level.
            Dim strMain As String = DataGridView1.CurrentRow.Cells("dgvMain").Value.ToString
            Dim strSub As String = DataGridView1.CurrentRow.Cells("dgvSub").Value.ToString
            Dim strSubSub As String = DataGridView1.CurrentRow.Cells("dgvSubSub").Value.ToString
            ' AddNew and Position make the new row Current (Mono's AddNew leaves Current where it was),
            ' so the assignments below fill that row.
            Me.ControlsToUsersBindingSource.AddNew()
            Me.ControlsToUsersBindingSource.Position = Me.ControlsToUsersBindingSource.Count - 1
            ' Item 0 holds the user, items 1 to 3 the menu path, item 5 the account making the
            ' change and item 6 the time. For example, selecting Main "File", Sub "Open" and an
            ' empty SubSub adds two rows: (File, "", "") and (File, Open, "").
            Me.ControlsToUsersBindingSource.Current.Row.Item(0) = Me.ComboBox1.Text
            Me.ControlsToUsersBindingSource.Current.Row.Item(1) = strMain
            Me.ControlsToUsersBindingSource.Current.Row.Item(2) = String.Empty
            Me.ControlsToUsersBindingSource.Current.Row.Item(3) = String.Empty
            Me.ControlsToUsersBindingSource.Current.Row.Item(4) = String.Empty
            Me.ControlsToUsersBindingSource.Current.Row.Item(5) = My.User.Name.ToString
            Me.ControlsToUsersBindingSource.Current.Row.Item(6) = Now
            If Not String.IsNullOrEmpty(strSub) Then
                Me.ControlsToUsersBindingSource.AddNew()
                Me.ControlsToUsersBindingSource.Position = Me.ControlsToUsersBindingSource.Count - 1
                Me.ControlsToUsersBindingSource.Current.Row.Item(0) = Me.ComboBox1.Text
                Me.ControlsToUsersBindingSource.Current.Row.Item(1) = strMain
                Me.ControlsToUsersBindingSource.Current.Row.Item(2) = strSub
                Me.ControlsToUsersBindingSource.Current.Row.Item(3) = String.Empty
                Me.ControlsToUsersBindingSource.Current.Row.Item(4) = String.Empty
                Me.ControlsToUsersBindingSource.Current.Row.Item(5) = My.User.Name.ToString
                Me.ControlsToUsersBindingSource.Current.Row.Item(6) = Now
            End If
            ' The SubSub row carries strSub as well, even when strSub is empty.
            If Not String.IsNullOrEmpty(strSubSub) Then
                Me.ControlsToUsersBindingSource.AddNew()
                Me.ControlsToUsersBindingSource.Position = Me.ControlsToUsersBindingSource.Count - 1
                Me.ControlsToUsersBindingSource.Current.Row.Item(0) = Me.ComboBox1.Text
                Me.ControlsToUsersBindingSource.Current.Row.Item(1) = strMain
                Me.ControlsToUsersBindingSource.Current.Row.Item(2) = strSub
                Me.ControlsToUsersBindingSource.Current.Row.Item(3) = strSubSub
                Me.ControlsToUsersBindingSource.Current.Row.Item(4) = String.Empty
                Me.ControlsToUsersBindingSource.Current.Row.Item(5) = My.User.Name.ToString
                Me.ControlsToUsersBindingSource.Current.Row.Item(6) = Now
            End If
        End If
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        ' Commits the last row added by AddNew so that the sort and Update include it.
        ControlsToUsersBindingSource.EndEdit()
        'first sort grid as query does not contains orderby, then find duplicates (next to each other) and remove if found
        ControlsToUsersBindingSource.Sort = "MainMenuItem, SubMenuItem, SubSubMenuItem"
        ' Walks backward so that RemoveAt(i) never shifts rows not yet compared. For sorted rows
        ' A, A, B: i=2 keeps B, and i=1 removes the second A. Grid rows are indexed by binding
        ' position, which assumes the grid shows the sorted order.
        For i As Integer = ControlsToUsersBindingSource.Count - 1 To 1 Step -1
            Dim j As Integer = i - 1
            ' Column 0, the user, is left out of the comparison because every loaded row belongs
            ' to the one selected user.
            If (DataGridView2.Rows(i).Cells(1).Value = DataGridView2.Rows(j).Cells(1).Value) And (DataGridView2.Rows(i).Cells(2).Value = DataGridView2.Rows(j).Cells(2).Value) And (DataGridView2.Rows(i).Cells(3).Value = DataGridView2.Rows(j).Cells(3).Value) Then
                Debug.Print("duplicate value " & DataGridView2.Rows(i).Cells(0).Value)
                ControlsToUsersBindingSource.RemoveAt(i)
            End If
        Next
        Try
            ' Sends the added rows as inserts and the removed ones as deletes; any failure lands
            ' in the Catch and shows its message.
            ControlsToUsersTableAdapter.Update(Me.DsSecurity.ControlsToUsers)
            MsgBox("Duplicates deleted and required records were saved")
            Exit Sub
        Catch ex As Exception
            MsgBox("Error in the saving process - " & ex.Message)
        End Try

    End Sub


End Class
