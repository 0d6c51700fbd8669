Namespace Global.HCPdll
    ''' <summary>
    ''' The providers (tblMHCP). Opened with Tag "ViewOnly" nothing can be changed; otherwise
    ''' providers are added, edited (in the fields or the grid) and saved.
    ''' </summary>
    Public Class frmHCPMainGrid

        ''' <summary>
        ''' The table is filled before Tag is read, so a view-only opening still lists every
        ''' provider. The opener must set Tag before Show, because Load reads it only once.
        ''' </summary>
        Private Sub frmHCPMainGrid_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Me.TblMHCPTableAdapter.Fill(Me.DsClaims.tblMHCP)
            ' A missing Tag becomes Nothing, and Nothing never equals "ViewOnly", so an untagged
            ' form opens editable.
            If CStr(Me.Tag) = "ViewOnly" Then
                RenvaTro.RenvaTro_Class.SetAllReadOnly(Me)
                Me.btnNew.Visible = False
                Me.btnSave.Visible = False
            Else
                Me.DataGridView1.ReadOnly = False
            End If
        End Sub

        Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
            Dim xPracNo As String = InputBox("Practice number of the new provider", "New provider")
            ' InputBox returns "" both on Cancel and on an empty entry, so neither one adds a row.
            If xPracNo = "" Then Exit Sub
            Dim r As DataRow = Me.DsClaims.tblMHCP.NewRow
            r("nPracNo") = xPracNo
            Me.DsClaims.tblMHCP.Rows.Add(r)
            ' Moves the fields and grid to the added row by its id so it can be filled in at once.
            Me.TblMHCPBindingSource.Position = Me.TblMHCPBindingSource.Find("id", r("id"))
        End Sub

        Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
            ' Validate and EndEdit push the pending field or cell edit into its row before
            ' RowState is read. Without them the last edit would be neither stamped nor saved.
            Me.Validate()
            Me.TblMHCPBindingSource.EndEdit()
            For Each r As DataRow In Me.DsClaims.tblMHCP.Rows
                If r.RowState = DataRowState.Added OrElse r.RowState = DataRowState.Modified Then
                    r("tLUPUser") = RenvaTro.My.User.Name
                    r("tLUPDate") = Now
                End If
            Next
            ' The adapter writes each added, changed or deleted row; if it fails, the exception
            ' comes before the message.
            Me.TblMHCPTableAdapter.Update(Me.DsClaims.tblMHCP)
            MsgBox("Providers saved")
        End Sub
    End Class
End Namespace
