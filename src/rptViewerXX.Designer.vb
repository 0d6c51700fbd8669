<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptViewerXX
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.LocalReport.DisplayName = "rptSavings_003.rdl"
        Me.ReportViewer1.LocalReport.ReportPath = "C:\Documents and Settings\ReportAuthor\My Documents\Visual Studio Projects\MyFirs" & _
            "tRepTry\MyFirstRepTry\rptSavings_003.rdl"
        Me.ReportViewer1.Location = New System.Drawing.Point(-6, 2)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.DisplayName = "rptSavings_003"
        Me.ReportViewer1.ServerReport.ReportPath = "http://localhost:8080/reports"
        Me.ReportViewer1.ServerReport.ReportServerUrl = New System.Uri("http://localhost:8080/reportserver", System.UriKind.Absolute)
        Me.ReportViewer1.Size = New System.Drawing.Size(1268, 590)
        Me.ReportViewer1.TabIndex = 0
        '
        'rptViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1261, 589)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "rptViewer"
        Me.Text = "rptViewer"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
