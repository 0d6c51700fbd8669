Namespace da_itoothproject_Claims
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmClaimViewer
        Inherits frmClaim

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.SuspendLayout()
            Me.Name = "frmClaimViewer"
            Me.Text = "Claim Viewer"
            Me.ResumeLayout(False)
        End Sub
    End Class
End Namespace
