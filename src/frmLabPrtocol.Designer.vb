<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLabPrtocol
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.TTariffCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tTariffDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bs_LabDistinct = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLabProtcol = New RenvaTro.dsLabProtcol
        Me.taLab = New RenvaTro.dsLabProtcolTableAdapters.tblLabProtocolTableAdapter
        Me.LstDistinctLabProtocolTableAdapter = New RenvaTro.dsLabProtcolTableAdapters.lstDistinctLabProtocolTableAdapter
        Me.DataGridView2 = New RenvaTro.RowValidatingDataGridView
        Me.TTariffCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tComboCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tPrimaryIndicator = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tUnits = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tCompulsary = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bs_LabProtocol = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeqNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_LabDistinct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLabProtcol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_LabProtocol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.LightSkyBlue
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TTariffCodeDataGridViewTextBoxColumn, Me.tTariffDesc})
        Me.DataGridView1.DataSource = Me.bs_LabDistinct
        Me.DataGridView1.Location = New System.Drawing.Point(2, 35)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(332, 414)
        Me.DataGridView1.TabIndex = 0
        '
        'TTariffCodeDataGridViewTextBoxColumn
        '
        Me.TTariffCodeDataGridViewTextBoxColumn.DataPropertyName = "tTariffCode"
        Me.TTariffCodeDataGridViewTextBoxColumn.HeaderText = "Tariff Code"
        Me.TTariffCodeDataGridViewTextBoxColumn.Name = "TTariffCodeDataGridViewTextBoxColumn"
        '
        'tTariffDesc
        '
        Me.tTariffDesc.DataPropertyName = "tTariffDesc"
        Me.tTariffDesc.HeaderText = "Description"
        Me.tTariffDesc.Name = "tTariffDesc"
        Me.tTariffDesc.Width = 300
        '
        'bs_LabDistinct
        '
        Me.bs_LabDistinct.DataMember = "lstDistinctLabProtocol"
        Me.bs_LabDistinct.DataSource = Me.DsLabProtcol
        '
        'DsLabProtcol
        '
        Me.DsLabProtcol.DataSetName = "dsLabProtcol"
        Me.DsLabProtcol.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taLab
        '
        Me.taLab.ClearBeforeFill = True
        '
        'LstDistinctLabProtocolTableAdapter
        '
        Me.LstDistinctLabProtocolTableAdapter.ClearBeforeFill = True
        '
        'DataGridView2
        '
        Me.DataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.LightSkyBlue
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TTariffCodeDataGridViewTextBoxColumn1, Me.tComboCode, Me.tPrimaryIndicator, Me.tUnits, Me.tCompulsary, Me.SeqNo})
        Me.DataGridView2.DataSource = Me.bs_LabProtocol
        Me.DataGridView2.Location = New System.Drawing.Point(353, 35)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowTemplate.Height = 24
        Me.DataGridView2.Size = New System.Drawing.Size(644, 413)
        Me.DataGridView2.TabIndex = 1
        '
        'TTariffCodeDataGridViewTextBoxColumn1
        '
        Me.TTariffCodeDataGridViewTextBoxColumn1.DataPropertyName = "tTariffCode"
        Me.TTariffCodeDataGridViewTextBoxColumn1.HeaderText = "Tariff Code"
        Me.TTariffCodeDataGridViewTextBoxColumn1.Name = "TTariffCodeDataGridViewTextBoxColumn1"
        '
        'tComboCode
        '
        Me.tComboCode.DataPropertyName = "tComboCode"
        Me.tComboCode.HeaderText = "Combo Code"
        Me.tComboCode.Name = "tComboCode"
        '
        'tPrimaryIndicator
        '
        Me.tPrimaryIndicator.DataPropertyName = "tPrimaryIndicator"
        Me.tPrimaryIndicator.HeaderText = "Primary (Y/N)"
        Me.tPrimaryIndicator.Name = "tPrimaryIndicator"
        '
        'tUnits
        '
        Me.tUnits.DataPropertyName = "tUnits"
        Me.tUnits.HeaderText = "Units"
        Me.tUnits.Name = "tUnits"
        '
        'tCompulsary
        '
        Me.tCompulsary.DataPropertyName = "tCompulsary"
        Me.tCompulsary.HeaderText = "Compulsary"
        Me.tCompulsary.Name = "tCompulsary"
        '
        'bs_LabProtocol
        '
        Me.bs_LabProtocol.DataMember = "tblLabProtocol"
        Me.bs_LabProtocol.DataSource = Me.DsLabProtcol
        '
        'SeqNo
        '
        Me.SeqNo.DataPropertyName = "SeqNo"
        Me.SeqNo.HeaderText = "SeqNo"
        Me.SeqNo.Name = "SeqNo"
        '
        'frmLabPrtocol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1008, 459)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmLabPrtocol"
        Me.Text = "frmLabPrtocol"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_LabDistinct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLabProtcol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_LabProtocol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents taLab As RenvaTro.dsLabProtcolTableAdapters.tblLabProtocolTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents bs_LabDistinct As System.Windows.Forms.BindingSource
    Friend WithEvents DsLabProtcol As RenvaTro.dsLabProtcol
    Friend WithEvents LstDistinctLabProtocolTableAdapter As RenvaTro.dsLabProtcolTableAdapters.lstDistinctLabProtocolTableAdapter
    Friend WithEvents TTariffCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tTariffDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2 As RenvaTro.RowValidatingDataGridView
    Friend WithEvents bs_LabProtocol As System.Windows.Forms.BindingSource
    Friend WithEvents TTariffCodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tComboCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tPrimaryIndicator As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tUnits As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tCompulsary As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeqNo As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
