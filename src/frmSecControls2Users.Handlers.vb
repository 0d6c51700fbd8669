Partial Public Class frmSecControls2Users
    ''' <summary>Cancel &amp; Exit: drops the unsaved grants and closes.</summary>
    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton2.Click
        Me.DsSecurity.ControlsToUsers.RejectChanges()
        Me.Close()
    End Sub
End Class
