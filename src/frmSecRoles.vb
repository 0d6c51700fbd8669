''' <summary>
''' Fills the security dataset's Roles table when the form loads, and saves changes back through the
''' table adapter when it closes.
''' </summary>
Public Class frmSecRoles

    Private Sub frmSecRoles_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Commits the row still being edited so Update sees it; otherwise that last edit would not
        ' be saved.
        Me.RolesBindingSource.EndEdit()
        Me.RolesTableAdapter1.Update(Me.DsSecurity.Roles)
    End Sub

    Private Sub frmSecRoles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RolesTableAdapter1.Fill(Me.DsSecurity.Roles)

    End Sub
End Class
