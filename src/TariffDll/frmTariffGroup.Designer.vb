Namespace TariffDll
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmTariffGroup
        Inherits System.Windows.Forms.Form

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.bsGroups = New System.Windows.Forms.BindingSource()
            Me.dgvGroups = New System.Windows.Forms.DataGridView()
            Me.dgvTariffs = New System.Windows.Forms.DataGridView()
            Me.Panel1 = New System.Windows.Forms.Panel()
            Me.Label1 = New System.Windows.Forms.Label()
            Me.Label2 = New System.Windows.Forms.Label()
            Me.txtFee = New System.Windows.Forms.TextBox()
            Me.txtPrice = New System.Windows.Forms.TextBox()
            Me.btnGroup = New System.Windows.Forms.Button()
            Me.btnSelected = New System.Windows.Forms.Button()
            CType(Me.bsGroups, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvGroups, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvTariffs, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.Panel1.SuspendLayout()
            Me.SuspendLayout()
            '
            'dgvGroups: fee structure / price structure pairs and how many tariffs each holds
            '
            Me.dgvGroups.AllowUserToAddRows = False
            Me.dgvGroups.AllowUserToDeleteRows = False
            Me.dgvGroups.DataSource = Me.bsGroups
            Me.dgvGroups.Dock = System.Windows.Forms.DockStyle.Left
            Me.dgvGroups.Name = "dgvGroups"
            Me.dgvGroups.ReadOnly = True
            Me.dgvGroups.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
            Me.dgvGroups.Size = New System.Drawing.Size(330, 400)
            '
            'dgvTariffs: the tariffs of the selected group
            '
            Me.dgvTariffs.AllowUserToAddRows = False
            Me.dgvTariffs.AllowUserToDeleteRows = False
            Me.dgvTariffs.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvTariffs.Name = "dgvTariffs"
            Me.dgvTariffs.ReadOnly = True
            Me.dgvTariffs.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
            '
            'Panel1: the group to give
            '
            Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.txtFee, Me.Label2, Me.txtPrice, Me.btnGroup, Me.btnSelected})
            Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Size = New System.Drawing.Size(800, 36)
            Me.Label1.AutoSize = True : Me.Label1.Location = New System.Drawing.Point(10, 11) : Me.Label1.Text = "Fee structure"
            Me.txtFee.Location = New System.Drawing.Point(85, 8) : Me.txtFee.Name = "txtFee" : Me.txtFee.Size = New System.Drawing.Size(70, 20)
            Me.Label2.AutoSize = True : Me.Label2.Location = New System.Drawing.Point(165, 11) : Me.Label2.Text = "Price structure"
            Me.txtPrice.Location = New System.Drawing.Point(245, 8) : Me.txtPrice.Name = "txtPrice" : Me.txtPrice.Size = New System.Drawing.Size(70, 20)
            Me.btnGroup.Location = New System.Drawing.Point(330, 6) : Me.btnGroup.Name = "btnGroup" : Me.btnGroup.Size = New System.Drawing.Size(130, 24) : Me.btnGroup.Text = "Apply to group"
            Me.btnSelected.Location = New System.Drawing.Point(470, 6) : Me.btnSelected.Name = "btnSelected" : Me.btnSelected.Size = New System.Drawing.Size(150, 24) : Me.btnSelected.Text = "Apply to selected tariffs"
            '
            'frmTariffGroup
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(800, 500)
            Me.Controls.Add(Me.dgvTariffs)
            Me.Controls.Add(Me.dgvGroups)
            Me.Controls.Add(Me.Panel1)
            Me.Name = "frmTariffGroup"
            Me.Text = "Tariff Group Maintenance"
            CType(Me.bsGroups, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvGroups, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvTariffs, System.ComponentModel.ISupportInitialize).EndInit()
            Me.Panel1.ResumeLayout(False)
            Me.Panel1.PerformLayout()
            Me.ResumeLayout(False)
        End Sub
        Friend WithEvents bsGroups As System.Windows.Forms.BindingSource
        Friend WithEvents dgvGroups As System.Windows.Forms.DataGridView
        Friend WithEvents dgvTariffs As System.Windows.Forms.DataGridView
        Friend WithEvents Panel1 As System.Windows.Forms.Panel
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents txtFee As System.Windows.Forms.TextBox
        Friend WithEvents txtPrice As System.Windows.Forms.TextBox
        Friend WithEvents btnGroup As System.Windows.Forms.Button
        Friend WithEvents btnSelected As System.Windows.Forms.Button
    End Class
End Namespace
