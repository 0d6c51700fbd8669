Namespace ITooth_Reports
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmReportSelector
        Inherits System.Windows.Forms.Form

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.lstReports = New System.Windows.Forms.ListBox
            Me.btnOpen = New System.Windows.Forms.Button
            Me.SuspendLayout()
            '
            'lstReports
            '
            Me.lstReports.Dock = System.Windows.Forms.DockStyle.Fill
            Me.lstReports.Name = "lstReports"
            Me.lstReports.TabIndex = 0
            '
            'btnOpen
            '
            Me.btnOpen.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.btnOpen.Name = "btnOpen"
            Me.btnOpen.TabIndex = 1
            Me.btnOpen.Text = "Open"
            '
            'frmReportSelector
            '
            Me.AcceptButton = Me.btnOpen
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(800, 500)
            Me.Controls.Add(Me.lstReports)
            Me.Controls.Add(Me.btnOpen)
            Me.Name = "frmReportSelector"
            Me.Text = "Standard Reports"
            Me.ResumeLayout(False)
        End Sub
        Friend WithEvents lstReports As System.Windows.Forms.ListBox
        Friend WithEvents btnOpen As System.Windows.Forms.Button
    End Class
End Namespace
