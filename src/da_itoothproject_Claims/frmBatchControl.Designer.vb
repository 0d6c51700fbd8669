Namespace da_itoothproject_Claims
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmBatchControl
        Inherits System.Windows.Forms.Form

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

        Private components As System.ComponentModel.IContainer

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container
            Me.GroupBox1 = New System.Windows.Forms.GroupBox
            Me.Label1 = New System.Windows.Forms.Label
            Me.cbUse = New System.Windows.Forms.ComboBox
            Me.Label2 = New System.Windows.Forms.Label
            Me.tbType = New System.Windows.Forms.TextBox
            Me.Label3 = New System.Windows.Forms.Label
            Me.tbYear = New System.Windows.Forms.TextBox
            Me.Label4 = New System.Windows.Forms.Label
            Me.tbBatchNo = New System.Windows.Forms.TextBox
            Me.Label5 = New System.Windows.Forms.Label
            Me.tbStartClaim = New System.Windows.Forms.TextBox
            Me.Label6 = New System.Windows.Forms.Label
            Me.tbEndClaim = New System.Windows.Forms.TextBox
            Me.btnRegister = New System.Windows.Forms.Button
            Me.dgvBatches = New System.Windows.Forms.DataGridView
            Me.dgvLines = New System.Windows.Forms.DataGridView
            Me.btnOpen = New System.Windows.Forms.Button
            Me.btnClose = New System.Windows.Forms.Button
            Me.btnSaveLines = New System.Windows.Forms.Button
            Me.bsBatches = New System.Windows.Forms.BindingSource(Me.components)
            Me.bsLines = New System.Windows.Forms.BindingSource(Me.components)
            Me.DsBatch11 = New RenvaTro.dsBatch1
            Me.TblBatchSummaryTableAdapter1 = New RenvaTro.dsBatch1TableAdapters.tblBatchSummaryTableAdapter
            Me.TblBatchDetailsTableAdapter1 = New RenvaTro.dsBatch1TableAdapters.tblBatchDetailsTableAdapter
            Me.TblBatchSummaryTableAdapter2 = New RenvaTro.dsClaimsTableAdapters.tblBatchSummaryTableAdapter
            Me.GroupBox1.SuspendLayout()
            CType(Me.dgvBatches, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvLines, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.bsBatches, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.bsLines, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DsBatch11, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'GroupBox1
            '
            Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.cbUse, Me.Label2, Me.tbType, Me.Label3, Me.tbYear, Me.Label4, Me.tbBatchNo, Me.Label5, Me.tbStartClaim, Me.Label6, Me.tbEndClaim, Me.btnRegister})
            Me.GroupBox1.Location = New System.Drawing.Point(12, 6)
            Me.GroupBox1.Name = "GroupBox1"
            Me.GroupBox1.Size = New System.Drawing.Size(860, 70)
            Me.GroupBox1.TabIndex = 0
            Me.GroupBox1.TabStop = False
            Me.GroupBox1.Text = "Register a new batch"
            '
            'Label1
            '
            Me.Label1.AutoSize = True
            Me.Label1.Location = New System.Drawing.Point(8, 20)
            Me.Label1.Name = "Label1"
            Me.Label1.Text = "Use (C/A/O)"
            '
            'cbUse
            '
            Me.cbUse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.cbUse.Items.AddRange(New Object() {"C", "A", "O"})
            Me.cbUse.Location = New System.Drawing.Point(8, 38)
            Me.cbUse.Name = "cbUse"
            Me.cbUse.Size = New System.Drawing.Size(70, 21)
            Me.cbUse.TabIndex = 1
            '
            'Label2
            '
            Me.Label2.AutoSize = True
            Me.Label2.Location = New System.Drawing.Point(90, 20)
            Me.Label2.Name = "Label2"
            Me.Label2.Text = "Type"
            '
            'tbType
            '
            Me.tbType.Location = New System.Drawing.Point(90, 38)
            Me.tbType.MaxLength = 3
            Me.tbType.Name = "tbType"
            Me.tbType.Size = New System.Drawing.Size(60, 20)
            Me.tbType.TabIndex = 2
            Me.tbType.Text = "Man"
            '
            'Label3
            '
            Me.Label3.AutoSize = True
            Me.Label3.Location = New System.Drawing.Point(162, 20)
            Me.Label3.Name = "Label3"
            Me.Label3.Text = "Year"
            '
            'tbYear
            '
            Me.tbYear.Location = New System.Drawing.Point(162, 38)
            Me.tbYear.Name = "tbYear"
            Me.tbYear.Size = New System.Drawing.Size(60, 20)
            Me.tbYear.TabIndex = 3
            '
            'Label4
            '
            Me.Label4.AutoSize = True
            Me.Label4.Location = New System.Drawing.Point(234, 20)
            Me.Label4.Name = "Label4"
            Me.Label4.Text = "Batch No"
            '
            'tbBatchNo
            '
            Me.tbBatchNo.Location = New System.Drawing.Point(234, 38)
            Me.tbBatchNo.Name = "tbBatchNo"
            Me.tbBatchNo.ReadOnly = True
            Me.tbBatchNo.Size = New System.Drawing.Size(80, 20)
            Me.tbBatchNo.TabIndex = 4
            '
            'Label5
            '
            Me.Label5.AutoSize = True
            Me.Label5.Location = New System.Drawing.Point(326, 20)
            Me.Label5.Name = "Label5"
            Me.Label5.Text = "First claim No"
            '
            'tbStartClaim
            '
            Me.tbStartClaim.Location = New System.Drawing.Point(326, 38)
            Me.tbStartClaim.MaxLength = 13
            Me.tbStartClaim.Name = "tbStartClaim"
            Me.tbStartClaim.Size = New System.Drawing.Size(100, 20)
            Me.tbStartClaim.TabIndex = 5
            '
            'Label6
            '
            Me.Label6.AutoSize = True
            Me.Label6.Location = New System.Drawing.Point(438, 20)
            Me.Label6.Name = "Label6"
            Me.Label6.Text = "Last claim No"
            '
            'tbEndClaim
            '
            Me.tbEndClaim.Location = New System.Drawing.Point(438, 38)
            Me.tbEndClaim.MaxLength = 13
            Me.tbEndClaim.Name = "tbEndClaim"
            Me.tbEndClaim.Size = New System.Drawing.Size(100, 20)
            Me.tbEndClaim.TabIndex = 6
            '
            'btnRegister
            '
            Me.btnRegister.Location = New System.Drawing.Point(560, 35)
            Me.btnRegister.Name = "btnRegister"
            Me.btnRegister.Size = New System.Drawing.Size(110, 25)
            Me.btnRegister.TabIndex = 7
            Me.btnRegister.Text = "Register batch"
            '
            'dgvBatches
            '
            Me.dgvBatches.AllowUserToAddRows = False
            Me.dgvBatches.AllowUserToDeleteRows = False
            Me.dgvBatches.DataSource = Me.bsBatches
            Me.dgvBatches.Location = New System.Drawing.Point(12, 84)
            Me.dgvBatches.Name = "dgvBatches"
            Me.dgvBatches.ReadOnly = True
            Me.dgvBatches.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
            Me.dgvBatches.Size = New System.Drawing.Size(860, 200)
            Me.dgvBatches.TabIndex = 8
            '
            'dgvLines
            '
            Me.dgvLines.AllowUserToAddRows = False
            Me.dgvLines.AllowUserToDeleteRows = False
            Me.dgvLines.DataSource = Me.bsLines
            Me.dgvLines.Location = New System.Drawing.Point(12, 292)
            Me.dgvLines.Name = "dgvLines"
            Me.dgvLines.Size = New System.Drawing.Size(860, 200)
            Me.dgvLines.TabIndex = 9
            '
            'btnOpen
            '
            Me.btnOpen.Location = New System.Drawing.Point(12, 500)
            Me.btnOpen.Name = "btnOpen"
            Me.btnOpen.Size = New System.Drawing.Size(110, 25)
            Me.btnOpen.TabIndex = 10
            Me.btnOpen.Text = "Open batch"
            '
            'btnClose
            '
            Me.btnClose.Location = New System.Drawing.Point(130, 500)
            Me.btnClose.Name = "btnClose"
            Me.btnClose.Size = New System.Drawing.Size(110, 25)
            Me.btnClose.TabIndex = 11
            Me.btnClose.Text = "Close batch"
            '
            'btnSaveLines
            '
            Me.btnSaveLines.Location = New System.Drawing.Point(762, 500)
            Me.btnSaveLines.Name = "btnSaveLines"
            Me.btnSaveLines.Size = New System.Drawing.Size(110, 25)
            Me.btnSaveLines.TabIndex = 12
            Me.btnSaveLines.Text = "Save lines"
            '
            'bsBatches
            '
            Me.bsBatches.DataMember = "tblBatchSummary"
            Me.bsBatches.DataSource = Me.DsBatch11
            '
            'bsLines
            '
            Me.bsLines.DataMember = "tblBatchDetails"
            Me.bsLines.DataSource = Me.DsBatch11
            '
            'DsBatch11
            '
            Me.DsBatch11.DataSetName = "dsBatch1"
            Me.DsBatch11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            '
            'frmBatchControl
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(884, 536)
            Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.dgvBatches, Me.dgvLines, Me.btnOpen, Me.btnClose, Me.btnSaveLines})
            Me.Name = "frmBatchControl"
            Me.Text = "Batch Control"
            Me.GroupBox1.ResumeLayout(False)
            Me.GroupBox1.PerformLayout()
            CType(Me.dgvBatches, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvLines, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.bsBatches, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.bsLines, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DsBatch11, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)
        End Sub
        Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents cbUse As System.Windows.Forms.ComboBox
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents tbType As System.Windows.Forms.TextBox
        Friend WithEvents Label3 As System.Windows.Forms.Label
        Friend WithEvents tbYear As System.Windows.Forms.TextBox
        Friend WithEvents Label4 As System.Windows.Forms.Label
        Friend WithEvents tbBatchNo As System.Windows.Forms.TextBox
        Friend WithEvents Label5 As System.Windows.Forms.Label
        Friend WithEvents tbStartClaim As System.Windows.Forms.TextBox
        Friend WithEvents Label6 As System.Windows.Forms.Label
        Friend WithEvents tbEndClaim As System.Windows.Forms.TextBox
        Friend WithEvents btnRegister As System.Windows.Forms.Button
        Friend WithEvents dgvBatches As System.Windows.Forms.DataGridView
        Friend WithEvents dgvLines As System.Windows.Forms.DataGridView
        Friend WithEvents btnOpen As System.Windows.Forms.Button
        Friend WithEvents btnClose As System.Windows.Forms.Button
        Friend WithEvents btnSaveLines As System.Windows.Forms.Button
        Friend WithEvents bsBatches As System.Windows.Forms.BindingSource
        Friend WithEvents bsLines As System.Windows.Forms.BindingSource
        Friend WithEvents DsBatch11 As RenvaTro.dsBatch1
        Friend WithEvents TblBatchSummaryTableAdapter1 As RenvaTro.dsBatch1TableAdapters.tblBatchSummaryTableAdapter
        Friend WithEvents TblBatchDetailsTableAdapter1 As RenvaTro.dsBatch1TableAdapters.tblBatchDetailsTableAdapter
        Friend WithEvents TblBatchSummaryTableAdapter2 As RenvaTro.dsClaimsTableAdapters.tblBatchSummaryTableAdapter
    End Class
End Namespace
