Namespace ITooth_Reports
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class rptViewerWin
        Inherits System.Windows.Forms.Form

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
            Me.SuspendLayout()
            '
            'ReportViewer1
            '
            Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ReportViewer1.Name = "ReportViewer1"
            Me.ReportViewer1.TabIndex = 0
            '
            'rptViewerWin
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(800, 500)
            Me.Controls.Add(Me.ReportViewer1)
            Me.Name = "rptViewerWin"
            Me.Text = "Report Viewer"
            Me.ResumeLayout(False)
        End Sub
        Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    End Class
End Namespace
