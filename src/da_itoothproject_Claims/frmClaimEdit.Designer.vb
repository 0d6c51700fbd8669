Namespace da_itoothproject_Claims
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmClaimEdit
        Inherits frmClaim

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.SuspendLayout()
            Me.Name = "frmClaimEdit"
            Me.Text = "Edit Claims"
            Me.ResumeLayout(False)
        End Sub
    End Class
End Namespace
