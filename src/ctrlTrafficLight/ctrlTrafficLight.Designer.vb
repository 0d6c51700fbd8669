Namespace ctrlTrafficLight
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class ctrlTrafficLight
        Inherits System.Windows.Forms.UserControl

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.RedLight = New System.Windows.Forms.Panel()
            Me.YellowLight = New System.Windows.Forms.Panel()
            Me.GreenLight = New System.Windows.Forms.Panel()
            Me.SuspendLayout()
            Me.RedLight.BackColor = System.Drawing.Color.DimGray
            Me.RedLight.Location = New System.Drawing.Point(11, 3)
            Me.RedLight.Name = "RedLight"
            Me.RedLight.Size = New System.Drawing.Size(40, 40)
            Me.YellowLight.BackColor = System.Drawing.Color.DimGray
            Me.YellowLight.Location = New System.Drawing.Point(11, 44)
            Me.YellowLight.Name = "YellowLight"
            Me.YellowLight.Size = New System.Drawing.Size(40, 40)
            Me.GreenLight.BackColor = System.Drawing.Color.DimGray
            Me.GreenLight.Location = New System.Drawing.Point(11, 85)
            Me.GreenLight.Name = "GreenLight"
            Me.GreenLight.Size = New System.Drawing.Size(40, 40)
            Me.BackColor = System.Drawing.Color.Black
            Me.Controls.Add(Me.GreenLight)
            Me.Controls.Add(Me.YellowLight)
            Me.Controls.Add(Me.RedLight)
            Me.Name = "ctrlTrafficLight"
            Me.Size = New System.Drawing.Size(63, 128)
            Me.ResumeLayout(False)
        End Sub
        Friend WithEvents RedLight As System.Windows.Forms.Panel
        Friend WithEvents YellowLight As System.Windows.Forms.Panel
        Friend WithEvents GreenLight As System.Windows.Forms.Panel
    End Class
End Namespace
