Namespace iTooth_PreAuth
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class AppMainForm
        Inherits System.Windows.Forms.Form

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.bsPA = New System.Windows.Forms.BindingSource()
            Me.bsLines = New System.Windows.Forms.BindingSource()
            Me.Panel1 = New System.Windows.Forms.Panel()
            Me.Panel2 = New System.Windows.Forms.Panel()
            Me.dgvPA = New System.Windows.Forms.DataGridView()
            Me.dgvLines = New System.Windows.Forms.DataGridView()
            Me.Label1 = New System.Windows.Forms.Label()
            Me.Label2 = New System.Windows.Forms.Label()
            Me.Label3 = New System.Windows.Forms.Label()
            Me.Label4 = New System.Windows.Forms.Label()
            Me.Label5 = New System.Windows.Forms.Label()
            Me.Label6 = New System.Windows.Forms.Label()
            Me.Label7 = New System.Windows.Forms.Label()
            Me.Label8 = New System.Windows.Forms.Label()
            Me.lblMember = New System.Windows.Forms.Label()
            Me.txtMemberNo = New System.Windows.Forms.TextBox()
            Me.txtClaimNo = New System.Windows.Forms.TextBox()
            Me.txtPracNo = New System.Windows.Forms.TextBox()
            Me.cboDependant = New System.Windows.Forms.ComboBox()
            Me.txtTariff = New System.Windows.Forms.TextBox()
            Me.txtTeeth = New System.Windows.Forms.TextBox()
            Me.txtUnits = New System.Windows.Forms.TextBox()
            Me.dtpService = New System.Windows.Forms.DateTimePicker()
            Me.btnFind = New System.Windows.Forms.Button()
            Me.btnNewPA = New System.Windows.Forms.Button()
            Me.btnAddLine = New System.Windows.Forms.Button()
            Me.btnSaveLines = New System.Windows.Forms.Button()
            Me.btnCancelLine = New System.Windows.Forms.Button()
            CType(Me.bsPA, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.bsLines, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvPA, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvLines, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.Panel1.SuspendLayout()
            Me.Panel2.SuspendLayout()
            Me.SuspendLayout()
            '
            'Panel1: the member, and a new PA header for it
            '
            Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.txtMemberNo, Me.btnFind, Me.lblMember, Me.Label2, Me.txtClaimNo, Me.Label3, Me.txtPracNo, Me.btnNewPA})
            Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Size = New System.Drawing.Size(800, 68)
            Me.Label1.AutoSize = True : Me.Label1.Location = New System.Drawing.Point(10, 11) : Me.Label1.Text = "Member no"
            Me.txtMemberNo.Location = New System.Drawing.Point(110, 8) : Me.txtMemberNo.Name = "txtMemberNo" : Me.txtMemberNo.Size = New System.Drawing.Size(110, 20)
            Me.btnFind.Location = New System.Drawing.Point(230, 6) : Me.btnFind.Name = "btnFind" : Me.btnFind.Size = New System.Drawing.Size(75, 24) : Me.btnFind.Text = "Find"
            Me.lblMember.AutoSize = True : Me.lblMember.Location = New System.Drawing.Point(315, 11) : Me.lblMember.Name = "lblMember"
            Me.Label2.AutoSize = True : Me.Label2.Location = New System.Drawing.Point(10, 41) : Me.Label2.Text = "Claim reference"
            Me.txtClaimNo.Location = New System.Drawing.Point(110, 38) : Me.txtClaimNo.Name = "txtClaimNo" : Me.txtClaimNo.Size = New System.Drawing.Size(110, 20)
            Me.Label3.AutoSize = True : Me.Label3.Location = New System.Drawing.Point(230, 41) : Me.Label3.Text = "Treating practice"
            Me.txtPracNo.Location = New System.Drawing.Point(325, 38) : Me.txtPracNo.Name = "txtPracNo" : Me.txtPracNo.Size = New System.Drawing.Size(90, 20)
            Me.btnNewPA.Location = New System.Drawing.Point(425, 36) : Me.btnNewPA.Name = "btnNewPA" : Me.btnNewPA.Size = New System.Drawing.Size(90, 24) : Me.btnNewPA.Text = "New PA"
            '
            'dgvPA: the member's PAs
            '
            Me.dgvPA.AllowUserToAddRows = False
            Me.dgvPA.AllowUserToDeleteRows = False
            Me.dgvPA.DataSource = Me.bsPA
            Me.dgvPA.Dock = System.Windows.Forms.DockStyle.Top
            Me.dgvPA.Name = "dgvPA"
            Me.dgvPA.ReadOnly = True
            Me.dgvPA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
            Me.dgvPA.Size = New System.Drawing.Size(800, 140)
            '
            'Panel2: a new line for the selected PA, and the line buttons
            '
            Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label4, Me.cboDependant, Me.Label5, Me.txtTariff, Me.Label6, Me.txtTeeth, Me.Label7, Me.txtUnits, _
                Me.Label8, Me.dtpService, Me.btnAddLine, Me.btnSaveLines, Me.btnCancelLine})
            Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
            Me.Panel2.Name = "Panel2"
            Me.Panel2.Size = New System.Drawing.Size(800, 50)
            Me.Label4.AutoSize = True : Me.Label4.Location = New System.Drawing.Point(10, 4) : Me.Label4.Text = "Dependant"
            Me.cboDependant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.cboDependant.Location = New System.Drawing.Point(10, 20) : Me.cboDependant.Name = "cboDependant" : Me.cboDependant.Size = New System.Drawing.Size(170, 21)
            Me.Label5.AutoSize = True : Me.Label5.Location = New System.Drawing.Point(190, 4) : Me.Label5.Text = "Tariff"
            Me.txtTariff.Location = New System.Drawing.Point(190, 20) : Me.txtTariff.Name = "txtTariff" : Me.txtTariff.Size = New System.Drawing.Size(60, 20)
            Me.Label6.AutoSize = True : Me.Label6.Location = New System.Drawing.Point(260, 4) : Me.Label6.Text = "Teeth (11, 12)"
            Me.txtTeeth.Location = New System.Drawing.Point(260, 20) : Me.txtTeeth.Name = "txtTeeth" : Me.txtTeeth.Size = New System.Drawing.Size(90, 20)
            Me.Label7.AutoSize = True : Me.Label7.Location = New System.Drawing.Point(360, 4) : Me.Label7.Text = "Units"
            Me.txtUnits.Location = New System.Drawing.Point(360, 20) : Me.txtUnits.Name = "txtUnits" : Me.txtUnits.Size = New System.Drawing.Size(40, 20) : Me.txtUnits.Text = "1"
            Me.Label8.AutoSize = True : Me.Label8.Location = New System.Drawing.Point(410, 4) : Me.Label8.Text = "Service date"
            Me.dtpService.Format = System.Windows.Forms.DateTimePickerFormat.Short
            Me.dtpService.Location = New System.Drawing.Point(410, 20) : Me.dtpService.Name = "dtpService" : Me.dtpService.Size = New System.Drawing.Size(100, 20)
            Me.btnAddLine.Location = New System.Drawing.Point(520, 18) : Me.btnAddLine.Name = "btnAddLine" : Me.btnAddLine.Size = New System.Drawing.Size(75, 24) : Me.btnAddLine.Text = "Add line"
            Me.btnSaveLines.Location = New System.Drawing.Point(600, 18) : Me.btnSaveLines.Name = "btnSaveLines" : Me.btnSaveLines.Size = New System.Drawing.Size(90, 24) : Me.btnSaveLines.Text = "Save changes"
            Me.btnCancelLine.Location = New System.Drawing.Point(695, 18) : Me.btnCancelLine.Name = "btnCancelLine" : Me.btnCancelLine.Size = New System.Drawing.Size(80, 24) : Me.btnCancelLine.Text = "Cancel line"
            '
            'dgvLines: the selected PA's lines, edited in place
            '
            Me.dgvLines.AllowUserToAddRows = False
            Me.dgvLines.AllowUserToDeleteRows = False
            Me.dgvLines.DataSource = Me.bsLines
            Me.dgvLines.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvLines.Name = "dgvLines"
            '
            'AppMainForm
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(800, 500)
            Me.Controls.Add(Me.dgvLines)
            Me.Controls.Add(Me.Panel2)
            Me.Controls.Add(Me.dgvPA)
            Me.Controls.Add(Me.Panel1)
            Me.Name = "AppMainForm"
            Me.Text = "Pre-Authorisations"
            CType(Me.bsPA, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.bsLines, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvPA, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvLines, System.ComponentModel.ISupportInitialize).EndInit()
            Me.Panel1.ResumeLayout(False)
            Me.Panel1.PerformLayout()
            Me.Panel2.ResumeLayout(False)
            Me.Panel2.PerformLayout()
            Me.ResumeLayout(False)
        End Sub
        Friend WithEvents bsPA As System.Windows.Forms.BindingSource
        Friend WithEvents bsLines As System.Windows.Forms.BindingSource
        Friend WithEvents Panel1 As System.Windows.Forms.Panel
        Friend WithEvents Panel2 As System.Windows.Forms.Panel
        Friend WithEvents dgvPA As System.Windows.Forms.DataGridView
        Friend WithEvents dgvLines As System.Windows.Forms.DataGridView
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents Label3 As System.Windows.Forms.Label
        Friend WithEvents Label4 As System.Windows.Forms.Label
        Friend WithEvents Label5 As System.Windows.Forms.Label
        Friend WithEvents Label6 As System.Windows.Forms.Label
        Friend WithEvents Label7 As System.Windows.Forms.Label
        Friend WithEvents Label8 As System.Windows.Forms.Label
        Friend WithEvents lblMember As System.Windows.Forms.Label
        Friend WithEvents txtMemberNo As System.Windows.Forms.TextBox
        Friend WithEvents txtClaimNo As System.Windows.Forms.TextBox
        Friend WithEvents txtPracNo As System.Windows.Forms.TextBox
        Friend WithEvents cboDependant As System.Windows.Forms.ComboBox
        Friend WithEvents txtTariff As System.Windows.Forms.TextBox
        Friend WithEvents txtTeeth As System.Windows.Forms.TextBox
        Friend WithEvents txtUnits As System.Windows.Forms.TextBox
        Friend WithEvents dtpService As System.Windows.Forms.DateTimePicker
        Friend WithEvents btnFind As System.Windows.Forms.Button
        Friend WithEvents btnNewPA As System.Windows.Forms.Button
        Friend WithEvents btnAddLine As System.Windows.Forms.Button
        Friend WithEvents btnSaveLines As System.Windows.Forms.Button
        Friend WithEvents btnCancelLine As System.Windows.Forms.Button
    End Class
End Namespace
