''' <summary>
''' Shows one value list (descriptor) at a time; its entries are added with Add, edited and deleted in the
''' grid, and saved with Save.
''' </summary>
Public Class frmValueList

    Private Sub frmValueList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblValueListTableAdapter1.Fill(Me.DsValueLists.tblValueList)
        Dim lists As New List(Of String)
        For Each dr As DataRow In Me.DsValueLists.tblValueList.Rows
            If Not lists.Contains(dr("tDescriptor")) Then lists.Add(dr("tDescriptor"))
        Next
        lists.Sort()
        ComboBox1.DataSource = lists
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Entries added join the list shown.
        Me.DsValueLists.tblValueList.Columns("tDescriptor").DefaultValue = ComboBox1.Text
        btnFind_Click(sender, e)
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        If TextBox1.Text.Trim = "" Then
            Me.TblValueListTableAdapter1.FillByDescriptor(Me.DsValueLists.tblValueList, ComboBox1.Text)
        Else
            Me.TblValueListTableAdapter1.FillByDescriptorDes1(Me.DsValueLists.tblValueList, ComboBox1.Text, TextBox1.Text.Trim)
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The new entry becomes the current one (Mono's AddNew leaves the position where it was).
        Me.TblValueListBindingSource.Position = Me.TblValueListBindingSource.IndexOf(Me.TblValueListBindingSource.AddNew())
        DataGridView1.Focus()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.Validate()
        DataGridView1.EndEdit()
        Me.TblValueListBindingSource.EndEdit()
        Try
            Me.TblValueListTableAdapter1.Update(Me.DsValueLists.tblValueList)
            btnFind_Click(sender, e)
            MsgBox("Saved")
        Catch ex As Exception
            MsgBox("Ooops - An error occurred with the following text " & ex.Message)
        End Try
    End Sub
End Class
