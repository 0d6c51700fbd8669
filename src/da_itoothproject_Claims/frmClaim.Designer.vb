Namespace da_itoothproject_Claims
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmClaim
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
            Me.Label1 = New System.Windows.Forms.Label
            Me.cbBatch = New System.Windows.Forms.ComboBox
            Me.Label2 = New System.Windows.Forms.Label
            Me.tbClaimNo = New System.Windows.Forms.TextBox
            Me.Label3 = New System.Windows.Forms.Label
            Me.tbMemberNo = New System.Windows.Forms.TextBox
            Me.Label4 = New System.Windows.Forms.Label
            Me.tbPracticeNo = New System.Windows.Forms.TextBox
            Me.btnFindHCP = New System.Windows.Forms.Button
            Me.lblPractice = New System.Windows.Forms.Label
            Me.Label5 = New System.Windows.Forms.Label
            Me.dtpServIn = New System.Windows.Forms.DateTimePicker
            Me.Label6 = New System.Windows.Forms.Label
            Me.dtpServOut = New System.Windows.Forms.DateTimePicker
            Me.Label7 = New System.Windows.Forms.Label
            Me.tbRefNo = New System.Windows.Forms.TextBox
            Me.Label8 = New System.Windows.Forms.Label
            Me.tbTotAmt = New System.Windows.Forms.TextBox
            Me.Label9 = New System.Windows.Forms.Label
            Me.tbLineTot = New System.Windows.Forms.TextBox
            Me.lblBalance = New System.Windows.Forms.Label
            Me.dgvLines = New System.Windows.Forms.DataGridView
            Me.colDepNo = New System.Windows.Forms.DataGridViewTextBoxColumn
            Me.colServIn = New System.Windows.Forms.DataGridViewTextBoxColumn
            Me.colTariff = New System.Windows.Forms.DataGridViewTextBoxColumn
            Me.colTooth = New System.Windows.Forms.DataGridViewTextBoxColumn
            Me.colUnits = New System.Windows.Forms.DataGridViewTextBoxColumn
            Me.colModifier = New System.Windows.Forms.DataGridViewTextBoxColumn
            Me.colAmt = New System.Windows.Forms.DataGridViewTextBoxColumn
            Me.colMemberAmt = New System.Windows.Forms.DataGridViewTextBoxColumn
            Me.colBenefit = New System.Windows.Forms.DataGridViewTextBoxColumn
            Me.colError = New System.Windows.Forms.DataGridViewTextBoxColumn
            Me.btnAddLine = New System.Windows.Forms.Button
            Me.Label10 = New System.Windows.Forms.Label
            Me.cbModifier = New System.Windows.Forms.ComboBox
            Me.dgvErrors = New System.Windows.Forms.DataGridView
            Me.btnFind = New System.Windows.Forms.Button
            Me.btnSave = New System.Windows.Forms.Button
            Me.btnExit = New System.Windows.Forms.Button
            Me.bsLines = New System.Windows.Forms.BindingSource(Me.components)
            Me.bsErrors = New System.Windows.Forms.BindingSource(Me.components)
            Me.bsModifiers = New System.Windows.Forms.BindingSource(Me.components)
            Me.DsClaims = New RenvaTro.dsClaims
            Me.DsTariffAdd1 = New RenvaTro.dsTariffAdd
            Me.TblClaimHeaderTableAdapter1 = New RenvaTro.dsClaimsTableAdapters.tblClaimHeaderTableAdapter
            Me.TblClaimAddTableAdapter1 = New RenvaTro.dsClaimsTableAdapters.tblClaimAddTableAdapter
            Me.TblClaimErrTableAdapter1 = New RenvaTro.dsClaimsTableAdapters.tblClaimErrTableAdapter
            Me.TblBatchSummaryTableAdapter1 = New RenvaTro.dsClaimsTableAdapters.tblBatchSummaryTableAdapter
            Me.TblBatchDetailsTableAdapter1 = New RenvaTro.dsClaimsTableAdapters.tblBatchDetailsTableAdapter
            Me.TblModifierTableAdapter1 = New RenvaTro.dsTariffAddTableAdapters.tblModifierTableAdapter
            CType(Me.dgvLines, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvErrors, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.bsLines, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.bsErrors, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.bsModifiers, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DsTariffAdd1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'Label1
            '
            Me.Label1.AutoSize = True
            Me.Label1.Location = New System.Drawing.Point(12, 12)
            Me.Label1.Name = "Label1"
            Me.Label1.Text = "Batch No"
            '
            'cbBatch
            '
            Me.cbBatch.Location = New System.Drawing.Point(100, 9)
            Me.cbBatch.Name = "cbBatch"
            Me.cbBatch.Size = New System.Drawing.Size(120, 21)
            Me.cbBatch.TabIndex = 1
            '
            'Label2
            '
            Me.Label2.AutoSize = True
            Me.Label2.Location = New System.Drawing.Point(240, 12)
            Me.Label2.Name = "Label2"
            Me.Label2.Text = "Claim No"
            '
            'tbClaimNo
            '
            Me.tbClaimNo.Location = New System.Drawing.Point(320, 9)
            Me.tbClaimNo.MaxLength = 50
            Me.tbClaimNo.Name = "tbClaimNo"
            Me.tbClaimNo.Size = New System.Drawing.Size(120, 20)
            Me.tbClaimNo.TabIndex = 2
            '
            'Label3
            '
            Me.Label3.AutoSize = True
            Me.Label3.Location = New System.Drawing.Point(460, 12)
            Me.Label3.Name = "Label3"
            Me.Label3.Text = "Member No"
            '
            'tbMemberNo
            '
            Me.tbMemberNo.Location = New System.Drawing.Point(540, 9)
            Me.tbMemberNo.MaxLength = 13
            Me.tbMemberNo.Name = "tbMemberNo"
            Me.tbMemberNo.Size = New System.Drawing.Size(120, 20)
            Me.tbMemberNo.TabIndex = 3
            '
            'Label4
            '
            Me.Label4.AutoSize = True
            Me.Label4.Location = New System.Drawing.Point(12, 42)
            Me.Label4.Name = "Label4"
            Me.Label4.Text = "Practice No"
            '
            'tbPracticeNo
            '
            Me.tbPracticeNo.Location = New System.Drawing.Point(100, 39)
            Me.tbPracticeNo.MaxLength = 13
            Me.tbPracticeNo.Name = "tbPracticeNo"
            Me.tbPracticeNo.Size = New System.Drawing.Size(90, 20)
            Me.tbPracticeNo.TabIndex = 4
            '
            'btnFindHCP
            '
            Me.btnFindHCP.Location = New System.Drawing.Point(192, 38)
            Me.btnFindHCP.Name = "btnFindHCP"
            Me.btnFindHCP.Size = New System.Drawing.Size(28, 22)
            Me.btnFindHCP.TabIndex = 5
            Me.btnFindHCP.Text = "..."
            '
            'lblPractice
            '
            Me.lblPractice.AutoSize = True
            Me.lblPractice.Location = New System.Drawing.Point(240, 42)
            Me.lblPractice.Name = "lblPractice"
            '
            'Label5
            '
            Me.Label5.AutoSize = True
            Me.Label5.Location = New System.Drawing.Point(12, 72)
            Me.Label5.Name = "Label5"
            Me.Label5.Text = "Service from"
            '
            'dtpServIn
            '
            Me.dtpServIn.Format = System.Windows.Forms.DateTimePickerFormat.Short
            Me.dtpServIn.Location = New System.Drawing.Point(100, 69)
            Me.dtpServIn.Name = "dtpServIn"
            Me.dtpServIn.Size = New System.Drawing.Size(120, 20)
            Me.dtpServIn.TabIndex = 6
            '
            'Label6
            '
            Me.Label6.AutoSize = True
            Me.Label6.Location = New System.Drawing.Point(240, 72)
            Me.Label6.Name = "Label6"
            Me.Label6.Text = "Service to"
            '
            'dtpServOut
            '
            Me.dtpServOut.Format = System.Windows.Forms.DateTimePickerFormat.Short
            Me.dtpServOut.Location = New System.Drawing.Point(320, 69)
            Me.dtpServOut.Name = "dtpServOut"
            Me.dtpServOut.Size = New System.Drawing.Size(120, 20)
            Me.dtpServOut.TabIndex = 7
            '
            'Label7
            '
            Me.Label7.AutoSize = True
            Me.Label7.Location = New System.Drawing.Point(460, 72)
            Me.Label7.Name = "Label7"
            Me.Label7.Text = "Reference"
            '
            'tbRefNo
            '
            Me.tbRefNo.Location = New System.Drawing.Point(540, 69)
            Me.tbRefNo.MaxLength = 50
            Me.tbRefNo.Name = "tbRefNo"
            Me.tbRefNo.Size = New System.Drawing.Size(120, 20)
            Me.tbRefNo.TabIndex = 8
            '
            'Label8
            '
            Me.Label8.AutoSize = True
            Me.Label8.Location = New System.Drawing.Point(12, 102)
            Me.Label8.Name = "Label8"
            Me.Label8.Text = "Claimed total"
            '
            'tbTotAmt
            '
            Me.tbTotAmt.Location = New System.Drawing.Point(100, 99)
            Me.tbTotAmt.Name = "tbTotAmt"
            Me.tbTotAmt.Size = New System.Drawing.Size(120, 20)
            Me.tbTotAmt.TabIndex = 9
            '
            'Label9
            '
            Me.Label9.AutoSize = True
            Me.Label9.Location = New System.Drawing.Point(240, 102)
            Me.Label9.Name = "Label9"
            Me.Label9.Text = "Lines total"
            '
            'tbLineTot
            '
            Me.tbLineTot.Location = New System.Drawing.Point(320, 99)
            Me.tbLineTot.Name = "tbLineTot"
            Me.tbLineTot.ReadOnly = True
            Me.tbLineTot.Size = New System.Drawing.Size(120, 20)
            Me.tbLineTot.TabStop = False
            '
            'lblBalance
            '
            Me.lblBalance.AutoSize = True
            Me.lblBalance.ForeColor = System.Drawing.Color.OrangeRed
            Me.lblBalance.Location = New System.Drawing.Point(460, 102)
            Me.lblBalance.Name = "lblBalance"
            '
            'dgvLines
            '
            Me.dgvLines.AllowUserToAddRows = False
            Me.dgvLines.AllowUserToDeleteRows = False
            Me.dgvLines.AutoGenerateColumns = False
            Me.dgvLines.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colDepNo, Me.colServIn, Me.colTariff, Me.colTooth, Me.colUnits, Me.colModifier, Me.colAmt, Me.colMemberAmt, Me.colBenefit, Me.colError})
            Me.dgvLines.DataSource = Me.bsLines
            Me.dgvLines.Location = New System.Drawing.Point(12, 130)
            Me.dgvLines.Name = "dgvLines"
            Me.dgvLines.Size = New System.Drawing.Size(860, 240)
            Me.dgvLines.TabIndex = 10
            '
            'colDepNo
            '
            Me.colDepNo.DataPropertyName = "tDepNo"
            Me.colDepNo.HeaderText = "Dependant"
            Me.colDepNo.Name = "colDepNo"
            Me.colDepNo.Width = 70
            '
            'colServIn
            '
            Me.colServIn.DataPropertyName = "dServIn"
            Me.colServIn.HeaderText = "Service date"
            Me.colServIn.Name = "colServIn"
            Me.colServIn.Width = 80
            '
            'colTariff
            '
            Me.colTariff.DataPropertyName = "tTariffCode"
            Me.colTariff.HeaderText = "Tariff"
            Me.colTariff.Name = "colTariff"
            Me.colTariff.ReadOnly = True
            Me.colTariff.Width = 70
            '
            'colTooth
            '
            Me.colTooth.DataPropertyName = "tToothNo"
            Me.colTooth.HeaderText = "Tooth"
            Me.colTooth.Name = "colTooth"
            Me.colTooth.Width = 60
            '
            'colUnits
            '
            Me.colUnits.DataPropertyName = "nUnits"
            Me.colUnits.HeaderText = "Units"
            Me.colUnits.Name = "colUnits"
            Me.colUnits.Width = 50
            '
            'colModifier
            '
            Me.colModifier.DataPropertyName = "tModifier"
            Me.colModifier.HeaderText = "Modifier"
            Me.colModifier.Name = "colModifier"
            Me.colModifier.ReadOnly = True
            Me.colModifier.Width = 60
            '
            'colAmt
            '
            Me.colAmt.DataPropertyName = "tLineAmt"
            Me.colAmt.HeaderText = "Amount"
            Me.colAmt.Name = "colAmt"
            Me.colAmt.Width = 80
            '
            'colMemberAmt
            '
            Me.colMemberAmt.DataPropertyName = "nLineAmt_Member"
            Me.colMemberAmt.HeaderText = "Member amount"
            Me.colMemberAmt.Name = "colMemberAmt"
            Me.colMemberAmt.Width = 80
            '
            'colBenefit
            '
            Me.colBenefit.DataPropertyName = "nLineAmt_Benefit"
            Me.colBenefit.HeaderText = "Benefit"
            Me.colBenefit.Name = "colBenefit"
            Me.colBenefit.ReadOnly = True
            Me.colBenefit.Width = 80
            '
            'colError
            '
            Me.colError.DataPropertyName = "tError_Clinical"
            Me.colError.HeaderText = "Errors"
            Me.colError.Name = "colError"
            Me.colError.ReadOnly = True
            Me.colError.Width = 150
            '
            'btnAddLine
            '
            Me.btnAddLine.Location = New System.Drawing.Point(12, 376)
            Me.btnAddLine.Name = "btnAddLine"
            Me.btnAddLine.Size = New System.Drawing.Size(120, 25)
            Me.btnAddLine.TabIndex = 11
            Me.btnAddLine.Text = "Add line (tariff)..."
            '
            'Label10
            '
            Me.Label10.AutoSize = True
            Me.Label10.Location = New System.Drawing.Point(150, 381)
            Me.Label10.Name = "Label10"
            Me.Label10.Text = "Modifier"
            '
            'cbModifier
            '
            Me.cbModifier.DataSource = Me.bsModifiers
            Me.cbModifier.DisplayMember = "tModifierCode"
            Me.cbModifier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.cbModifier.Location = New System.Drawing.Point(210, 378)
            Me.cbModifier.Name = "cbModifier"
            Me.cbModifier.Size = New System.Drawing.Size(100, 21)
            Me.cbModifier.TabIndex = 12
            Me.cbModifier.ValueMember = "tModifierCode"
            '
            'dgvErrors
            '
            Me.dgvErrors.AllowUserToAddRows = False
            Me.dgvErrors.AllowUserToDeleteRows = False
            Me.dgvErrors.DataSource = Me.bsErrors
            Me.dgvErrors.Location = New System.Drawing.Point(12, 408)
            Me.dgvErrors.Name = "dgvErrors"
            Me.dgvErrors.ReadOnly = True
            Me.dgvErrors.Size = New System.Drawing.Size(860, 110)
            Me.dgvErrors.TabIndex = 13
            Me.dgvErrors.Visible = False
            '
            'btnFind
            '
            Me.btnFind.Location = New System.Drawing.Point(526, 526)
            Me.btnFind.Name = "btnFind"
            Me.btnFind.Size = New System.Drawing.Size(110, 25)
            Me.btnFind.TabIndex = 14
            Me.btnFind.Text = "Find claim..."
            '
            'btnSave
            '
            Me.btnSave.Location = New System.Drawing.Point(644, 526)
            Me.btnSave.Name = "btnSave"
            Me.btnSave.Size = New System.Drawing.Size(110, 25)
            Me.btnSave.TabIndex = 15
            Me.btnSave.Text = "Save claim"
            '
            'btnExit
            '
            Me.btnExit.Location = New System.Drawing.Point(762, 526)
            Me.btnExit.Name = "btnExit"
            Me.btnExit.Size = New System.Drawing.Size(110, 25)
            Me.btnExit.TabIndex = 16
            Me.btnExit.Text = "Close"
            '
            'bsErrors
            '
            Me.bsErrors.DataMember = "tblClaimErr"
            Me.bsErrors.DataSource = Me.DsClaims
            '
            'bsModifiers
            '
            Me.bsModifiers.DataMember = "tblModifier"
            Me.bsModifiers.DataSource = Me.DsTariffAdd1
            '
            'DsClaims
            '
            Me.DsClaims.DataSetName = "dsClaims"
            Me.DsClaims.EnforceConstraints = False
            Me.DsClaims.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            '
            'DsTariffAdd1
            '
            Me.DsTariffAdd1.DataSetName = "dsTariffAdd"
            Me.DsTariffAdd1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            '
            'frmClaim
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(884, 561)
            Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.cbBatch, Me.Label2, Me.tbClaimNo, Me.Label3, Me.tbMemberNo, Me.Label4, Me.tbPracticeNo, Me.btnFindHCP, Me.lblPractice, Me.Label5, Me.dtpServIn, Me.Label6, Me.dtpServOut, Me.Label7, Me.tbRefNo, Me.Label8, Me.tbTotAmt, Me.Label9, Me.tbLineTot, Me.lblBalance, Me.dgvLines, Me.btnAddLine, Me.Label10, Me.cbModifier, Me.dgvErrors, Me.btnFind, Me.btnSave, Me.btnExit})
            Me.Name = "frmClaim"
            Me.Text = "Claims"
            CType(Me.dgvLines, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvErrors, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.bsLines, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.bsErrors, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.bsModifiers, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DsTariffAdd1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)
            Me.PerformLayout()
        End Sub
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents cbBatch As System.Windows.Forms.ComboBox
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents tbClaimNo As System.Windows.Forms.TextBox
        Friend WithEvents Label3 As System.Windows.Forms.Label
        Friend WithEvents tbMemberNo As System.Windows.Forms.TextBox
        Friend WithEvents Label4 As System.Windows.Forms.Label
        Friend WithEvents tbPracticeNo As System.Windows.Forms.TextBox
        Friend WithEvents btnFindHCP As System.Windows.Forms.Button
        Friend WithEvents lblPractice As System.Windows.Forms.Label
        Friend WithEvents Label5 As System.Windows.Forms.Label
        Friend WithEvents dtpServIn As System.Windows.Forms.DateTimePicker
        Friend WithEvents Label6 As System.Windows.Forms.Label
        Friend WithEvents dtpServOut As System.Windows.Forms.DateTimePicker
        Friend WithEvents Label7 As System.Windows.Forms.Label
        Friend WithEvents tbRefNo As System.Windows.Forms.TextBox
        Friend WithEvents Label8 As System.Windows.Forms.Label
        Friend WithEvents tbTotAmt As System.Windows.Forms.TextBox
        Friend WithEvents Label9 As System.Windows.Forms.Label
        Friend WithEvents tbLineTot As System.Windows.Forms.TextBox
        Friend WithEvents lblBalance As System.Windows.Forms.Label
        Friend WithEvents dgvLines As System.Windows.Forms.DataGridView
        Friend WithEvents colDepNo As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents colServIn As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents colTariff As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents colTooth As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents colUnits As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents colModifier As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents colAmt As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents colMemberAmt As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents colBenefit As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents colError As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents btnAddLine As System.Windows.Forms.Button
        Friend WithEvents Label10 As System.Windows.Forms.Label
        Friend WithEvents cbModifier As System.Windows.Forms.ComboBox
        Friend WithEvents dgvErrors As System.Windows.Forms.DataGridView
        Friend WithEvents btnFind As System.Windows.Forms.Button
        Friend WithEvents btnSave As System.Windows.Forms.Button
        Friend WithEvents btnExit As System.Windows.Forms.Button
        Friend WithEvents bsLines As System.Windows.Forms.BindingSource
        Friend WithEvents bsErrors As System.Windows.Forms.BindingSource
        Friend WithEvents bsModifiers As System.Windows.Forms.BindingSource
        Friend WithEvents DsClaims As RenvaTro.dsClaims
        Friend WithEvents DsTariffAdd1 As RenvaTro.dsTariffAdd
        Friend WithEvents TblClaimHeaderTableAdapter1 As RenvaTro.dsClaimsTableAdapters.tblClaimHeaderTableAdapter
        Friend WithEvents TblClaimAddTableAdapter1 As RenvaTro.dsClaimsTableAdapters.tblClaimAddTableAdapter
        Friend WithEvents TblClaimErrTableAdapter1 As RenvaTro.dsClaimsTableAdapters.tblClaimErrTableAdapter
        Friend WithEvents TblBatchSummaryTableAdapter1 As RenvaTro.dsClaimsTableAdapters.tblBatchSummaryTableAdapter
        Friend WithEvents TblBatchDetailsTableAdapter1 As RenvaTro.dsClaimsTableAdapters.tblBatchDetailsTableAdapter
        Friend WithEvents TblModifierTableAdapter1 As RenvaTro.dsTariffAddTableAdapters.tblModifierTableAdapter
    End Class
End Namespace
