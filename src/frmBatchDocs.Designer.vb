<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBatchDocs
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
        Me.btnCreate = New System.Windows.Forms.Button
        Me.dgvLines = New System.Windows.Forms.DataGridView
        Me.lbFiles = New System.Windows.Forms.ListBox
        Me.bsBatches = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsLines = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBatch11 = New RenvaTro.dsBatch1
        Me.TblBatchSummaryTableAdapter1 = New RenvaTro.dsBatch1TableAdapters.tblBatchSummaryTableAdapter
        Me.TblBatchDetailsTableAdapter1 = New RenvaTro.dsBatch1TableAdapters.tblBatchDetailsTableAdapter
        CType(Me.dgvLines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBatches, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBatch11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Batch"
        '
        'cbBatch
        '
        Me.cbBatch.DataSource = Me.bsBatches
        Me.cbBatch.DisplayMember = "tBatchNo"
        Me.cbBatch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBatch.Location = New System.Drawing.Point(60, 12)
        Me.cbBatch.Name = "cbBatch"
        Me.cbBatch.Size = New System.Drawing.Size(150, 21)
        Me.cbBatch.TabIndex = 1
        '
        'btnCreate
        '
        Me.btnCreate.Location = New System.Drawing.Point(230, 10)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(120, 25)
        Me.btnCreate.TabIndex = 2
        Me.btnCreate.Text = "Create letters"
        '
        'dgvLines
        '
        Me.dgvLines.AllowUserToAddRows = False
        Me.dgvLines.AllowUserToDeleteRows = False
        Me.dgvLines.DataSource = Me.bsLines
        Me.dgvLines.Location = New System.Drawing.Point(12, 45)
        Me.dgvLines.Name = "dgvLines"
        Me.dgvLines.ReadOnly = True
        Me.dgvLines.Size = New System.Drawing.Size(760, 250)
        Me.dgvLines.TabIndex = 3
        '
        'lbFiles
        '
        Me.lbFiles.Location = New System.Drawing.Point(12, 305)
        Me.lbFiles.Name = "lbFiles"
        Me.lbFiles.Size = New System.Drawing.Size(760, 134)
        Me.lbFiles.TabIndex = 4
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
        'frmBatchDocs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 451)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.cbBatch, Me.btnCreate, Me.dgvLines, Me.lbFiles})
        Me.Name = "frmBatchDocs"
        Me.Text = "Batch Letters"
        CType(Me.dgvLines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBatches, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBatch11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbBatch As System.Windows.Forms.ComboBox
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents dgvLines As System.Windows.Forms.DataGridView
    Friend WithEvents lbFiles As System.Windows.Forms.ListBox
    Friend WithEvents bsBatches As System.Windows.Forms.BindingSource
    Friend WithEvents bsLines As System.Windows.Forms.BindingSource
    Friend WithEvents DsBatch11 As RenvaTro.dsBatch1
    Friend WithEvents TblBatchSummaryTableAdapter1 As RenvaTro.dsBatch1TableAdapters.tblBatchSummaryTableAdapter
    Friend WithEvents TblBatchDetailsTableAdapter1 As RenvaTro.dsBatch1TableAdapters.tblBatchDetailsTableAdapter
End Class
