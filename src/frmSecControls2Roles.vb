''' <summary>
''' Loads the ControlsToRoles table into the security dataset when the form opens, and writes its
''' changes back when the form closes.
''' </summary>
Public Class frmSecControls2Roles

    Private Sub frmSecControls2Roles_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Commits the row still being edited first, so that Update also saves it.
        Me.ControlsToRolesBindingSource.EndEdit()
        Me.ControlsToRolesTableAdapter.Update(Me.DsSecurity.ControlsToRoles)

    End Sub

    Private Sub frmSecControls2Roles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.ControlsToRolesTableAdapter.Fill(Me.DsSecurity.ControlsToRoles)

    End Sub
End Class
