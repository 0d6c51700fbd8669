<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAuthViewer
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
        Me.components = New System.ComponentModel.Container
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.TblBatchDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBatch11BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBatch11 = New RenvaTro.dsBatch1
        Me.TblBatchDetailsTableAdapter = New RenvaTro.dsBatch1TableAdapters.tblBatchDetailsTableAdapter
        Me.TblBatchSummaryTableAdapter1 = New RenvaTro.dsBatch1TableAdapters.tblBatchSummaryTableAdapter
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBatchDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBatch11BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBatch11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CheckBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView2)
        Me.SplitContainer1.Size = New System.Drawing.Size(959, 464)
        Me.SplitContainer1.SplitterDistance = 227
        Me.SplitContainer1.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.Location = New System.Drawing.Point(3, 48)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(221, 413)
        Me.DataGridView1.TabIndex = 0
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(26, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(144, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "View Open Batches Only"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(3, 48)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(722, 413)
        Me.DataGridView2.TabIndex = 0
        '
        'TblBatchDetailsBindingSource
        '
        Me.TblBatchDetailsBindingSource.DataMember = "tblBatchDetails"
        Me.TblBatchDetailsBindingSource.DataSource = Me.DsBatch11BindingSource
        '
        'DsBatch11BindingSource
        '
        Me.DsBatch11BindingSource.DataSource = Me.DsBatch11
        Me.DsBatch11BindingSource.Position = 0
        '
        'DsBatch11
        '
        Me.DsBatch11.DataSetName = "dsBatch1"
        Me.DsBatch11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblBatchDetailsTableAdapter
        '
        Me.TblBatchDetailsTableAdapter.ClearBeforeFill = True
        '
        'TblBatchSummaryTableAdapter1
        '
        Me.TblBatchSummaryTableAdapter1.ClearBeforeFill = True
        '
        'frmAuthViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(959, 464)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "frmAuthViewer"
        Me.Text = "Ortho/Auth Batch Viewer"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBatchDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBatch11BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBatch11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents DsBatch11BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsBatch11 As RenvaTro.dsBatch1
    Friend WithEvents TblBatchDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBatchDetailsTableAdapter As RenvaTro.dsBatch1TableAdapters.tblBatchDetailsTableAdapter
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents TblBatchSummaryTableAdapter1 As RenvaTro.dsBatch1TableAdapters.tblBatchSummaryTableAdapter
End Class
