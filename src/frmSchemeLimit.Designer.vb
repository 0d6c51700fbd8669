<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSchemeLimit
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
        Me.components = New System.ComponentModel.Container()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DsSchemeLimit1 = New RenvaTro.dsSchemeLimit()
        Me.TblSchemeLimitTableAdapter1 = New RenvaTro.dsSchemeLimitTableAdapters.tblSchemeLimitTableAdapter()
        Me.DsSchemeLimit1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TblSchemeLimitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSchemeTableTableAdapter1 = New RenvaTro.dsSchemeLimitTableAdapters.tblSchemeTableTableAdapter()
        Me.DataGridView1 = New RenvaTro.RowValidatingDataGridView()
        Me.IDSchemeLimitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FK_SchemeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tSchemeCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OptionCode = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        Me.dgv_tTariffCode = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        Me.FKAddInfoIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_tCRType = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TRuleDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_tParm1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_tParm2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_tParm3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_tParm4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TParm5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tparm6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tparm7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TParm8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKMesCodeIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_tNormalMessage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOverideMessageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LstDistinctTariffTableAdapter1 = New RenvaTro.dsSchemeLimitTableAdapters.lstDistinctTariffTableAdapter()
        Me.TblValueListTableAdapter1 = New RenvaTro.dsSchemeLimitTableAdapters.tblValueListTableAdapter()
        CType(Me.DsSchemeLimit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSchemeLimit1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSchemeLimitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(291, 44)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(441, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'DsSchemeLimit1
        '
        Me.DsSchemeLimit1.DataSetName = "dsSchemeLimit"
        Me.DsSchemeLimit1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblSchemeLimitTableAdapter1
        '
        Me.TblSchemeLimitTableAdapter1.ClearBeforeFill = True
        '
        'DsSchemeLimit1BindingSource
        '
        Me.DsSchemeLimit1BindingSource.DataSource = Me.DsSchemeLimit1
        Me.DsSchemeLimit1BindingSource.Position = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 46)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select the Scheme to Manage"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(229, 46)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Scheme:"
        '
        'TblSchemeLimitBindingSource
        '
        Me.TblSchemeLimitBindingSource.DataMember = "tblSchemeLimit"
        Me.TblSchemeLimitBindingSource.DataSource = Me.DsSchemeLimit1
        '
        'TblSchemeTableTableAdapter1
        '
        Me.TblSchemeTableTableAdapter1.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDSchemeLimitDataGridViewTextBoxColumn, Me.FK_SchemeID, Me.tSchemeCode, Me.OptionCode, Me.dgv_tTariffCode, Me.FKAddInfoIDDataGridViewTextBoxColumn, Me.dgv_tCRType, Me.TRuleDescDataGridViewTextBoxColumn, Me.dgv_tParm1, Me.dgv_tParm2, Me.dgv_tParm3, Me.dgv_tParm4, Me.TParm5DataGridViewTextBoxColumn, Me.Tparm6DataGridViewTextBoxColumn, Me.Tparm7DataGridViewTextBoxColumn, Me.TParm8DataGridViewTextBoxColumn, Me.TStatusDataGridViewTextBoxColumn, Me.FKMesCodeIDDataGridViewTextBoxColumn, Me.dgv_tNormalMessage, Me.TOverideMessageDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.TblSchemeLimitBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(11, 129)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(1134, 410)
        Me.DataGridView1.TabIndex = 5
        '
        'IDSchemeLimitDataGridViewTextBoxColumn
        '
        Me.IDSchemeLimitDataGridViewTextBoxColumn.DataPropertyName = "ID_SchemeLimit"
        Me.IDSchemeLimitDataGridViewTextBoxColumn.HeaderText = "ID_SchemeLimit"
        Me.IDSchemeLimitDataGridViewTextBoxColumn.Name = "IDSchemeLimitDataGridViewTextBoxColumn"
        Me.IDSchemeLimitDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDSchemeLimitDataGridViewTextBoxColumn.Visible = False
        '
        'FK_SchemeID
        '
        Me.FK_SchemeID.DataPropertyName = "FK_SchemeID"
        Me.FK_SchemeID.HeaderText = "FK_SchemeID"
        Me.FK_SchemeID.Name = "FK_SchemeID"
        Me.FK_SchemeID.Visible = False
        '
        'tSchemeCode
        '
        Me.tSchemeCode.DataPropertyName = "tSchemeCode"
        Me.tSchemeCode.HeaderText = "Scheme"
        Me.tSchemeCode.Name = "tSchemeCode"
        '
        'OptionCode
        '
        Me.OptionCode.DataPropertyName = "OptionCode"
        Me.OptionCode.HeaderText = "Option"
        Me.OptionCode.Name = "OptionCode"
        Me.OptionCode.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OptionCode.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'dgv_tTariffCode
        '
        Me.dgv_tTariffCode.DataPropertyName = "tTariffCode"
        Me.dgv_tTariffCode.HeaderText = "Tariff"
        Me.dgv_tTariffCode.Name = "dgv_tTariffCode"
        Me.dgv_tTariffCode.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_tTariffCode.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'FKAddInfoIDDataGridViewTextBoxColumn
        '
        Me.FKAddInfoIDDataGridViewTextBoxColumn.DataPropertyName = "FK_AddInfoID"
        Me.FKAddInfoIDDataGridViewTextBoxColumn.HeaderText = "FK_AddInfoID"
        Me.FKAddInfoIDDataGridViewTextBoxColumn.Name = "FKAddInfoIDDataGridViewTextBoxColumn"
        Me.FKAddInfoIDDataGridViewTextBoxColumn.Visible = False
        '
        'dgv_tCRType
        '
        Me.dgv_tCRType.DataPropertyName = "tCRType"
        Me.dgv_tCRType.HeaderText = "Type"
        Me.dgv_tCRType.Items.AddRange(New Object() {"QtyRes", "MultiCodeRes"})
        Me.dgv_tCRType.Name = "dgv_tCRType"
        Me.dgv_tCRType.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_tCRType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'TRuleDescDataGridViewTextBoxColumn
        '
        Me.TRuleDescDataGridViewTextBoxColumn.DataPropertyName = "tRuleDesc"
        Me.TRuleDescDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.TRuleDescDataGridViewTextBoxColumn.Name = "TRuleDescDataGridViewTextBoxColumn"
        Me.TRuleDescDataGridViewTextBoxColumn.Visible = False
        '
        'dgv_tParm1
        '
        Me.dgv_tParm1.DataPropertyName = "tParm1"
        Me.dgv_tParm1.HeaderText = "Parm1"
        Me.dgv_tParm1.Name = "dgv_tParm1"
        Me.dgv_tParm1.ToolTipText = "Enter the number of allowed times"
        '
        'dgv_tParm2
        '
        Me.dgv_tParm2.DataPropertyName = "tParm2"
        Me.dgv_tParm2.HeaderText = "Parm2"
        Me.dgv_tParm2.Name = "dgv_tParm2"
        Me.dgv_tParm2.ToolTipText = "Describe the period ie 2 meaning every two weeks"
        '
        'dgv_tParm3
        '
        Me.dgv_tParm3.DataPropertyName = "tParm3"
        Me.dgv_tParm3.HeaderText = "Parm3"
        Me.dgv_tParm3.Name = "dgv_tParm3"
        Me.dgv_tParm3.ToolTipText = "Describe the limit period Valid is Year, Month Week or Day"
        '
        'dgv_tParm4
        '
        Me.dgv_tParm4.DataPropertyName = "tParm4"
        Me.dgv_tParm4.HeaderText = "Parm4"
        Me.dgv_tParm4.Name = "dgv_tParm4"
        '
        'TParm5DataGridViewTextBoxColumn
        '
        Me.TParm5DataGridViewTextBoxColumn.DataPropertyName = "tParm5"
        Me.TParm5DataGridViewTextBoxColumn.HeaderText = "Parm5"
        Me.TParm5DataGridViewTextBoxColumn.Name = "TParm5DataGridViewTextBoxColumn"
        '
        'Tparm6DataGridViewTextBoxColumn
        '
        Me.Tparm6DataGridViewTextBoxColumn.DataPropertyName = "tparm6"
        Me.Tparm6DataGridViewTextBoxColumn.HeaderText = "Parm6"
        Me.Tparm6DataGridViewTextBoxColumn.Name = "Tparm6DataGridViewTextBoxColumn"
        '
        'Tparm7DataGridViewTextBoxColumn
        '
        Me.Tparm7DataGridViewTextBoxColumn.DataPropertyName = "tparm7"
        Me.Tparm7DataGridViewTextBoxColumn.HeaderText = "Parm7"
        Me.Tparm7DataGridViewTextBoxColumn.Name = "Tparm7DataGridViewTextBoxColumn"
        '
        'TParm8DataGridViewTextBoxColumn
        '
        Me.TParm8DataGridViewTextBoxColumn.DataPropertyName = "tParm8"
        Me.TParm8DataGridViewTextBoxColumn.HeaderText = "Parm8"
        Me.TParm8DataGridViewTextBoxColumn.Name = "TParm8DataGridViewTextBoxColumn"
        '
        'TStatusDataGridViewTextBoxColumn
        '
        Me.TStatusDataGridViewTextBoxColumn.DataPropertyName = "tStatus"
        Me.TStatusDataGridViewTextBoxColumn.HeaderText = "tStatus"
        Me.TStatusDataGridViewTextBoxColumn.Name = "TStatusDataGridViewTextBoxColumn"
        Me.TStatusDataGridViewTextBoxColumn.Visible = False
        '
        'FKMesCodeIDDataGridViewTextBoxColumn
        '
        Me.FKMesCodeIDDataGridViewTextBoxColumn.DataPropertyName = "FK_MesCodeID"
        Me.FKMesCodeIDDataGridViewTextBoxColumn.HeaderText = "FK_MesCodeID"
        Me.FKMesCodeIDDataGridViewTextBoxColumn.Name = "FKMesCodeIDDataGridViewTextBoxColumn"
        Me.FKMesCodeIDDataGridViewTextBoxColumn.Visible = False
        '
        'dgv_tNormalMessage
        '
        Me.dgv_tNormalMessage.DataPropertyName = "tNormalMessage"
        Me.dgv_tNormalMessage.HeaderText = "Excello message"
        Me.dgv_tNormalMessage.Name = "dgv_tNormalMessage"
        '
        'TOverideMessageDataGridViewTextBoxColumn
        '
        Me.TOverideMessageDataGridViewTextBoxColumn.DataPropertyName = "tOverideMessage"
        Me.TOverideMessageDataGridViewTextBoxColumn.HeaderText = "Overide message"
        Me.TOverideMessageDataGridViewTextBoxColumn.Name = "TOverideMessageDataGridViewTextBoxColumn"
        '
        'LstDistinctTariffTableAdapter1
        '
        Me.LstDistinctTariffTableAdapter1.ClearBeforeFill = True
        '
        'TblValueListTableAdapter1
        '
        Me.TblValueListTableAdapter1.ClearBeforeFill = True
        '
        'frmSchemeLimit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightCyan
        Me.ClientSize = New System.Drawing.Size(1156, 550)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmSchemeLimit"
        Me.Text = "Manage Scheme Limits"
        CType(Me.DsSchemeLimit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSchemeLimit1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSchemeLimitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsSchemeLimit1 As RenvaTro.dsSchemeLimit
    Friend WithEvents TblSchemeLimitTableAdapter1 As RenvaTro.dsSchemeLimitTableAdapters.tblSchemeLimitTableAdapter
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DsSchemeLimit1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TblSchemeLimitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSchemeTableTableAdapter1 As RenvaTro.dsSchemeLimitTableAdapters.tblSchemeTableTableAdapter
    Friend WithEvents DataGridView1 As RenvaTro.RowValidatingDataGridView
    Friend WithEvents LstDistinctTariffTableAdapter1 As RenvaTro.dsSchemeLimitTableAdapters.lstDistinctTariffTableAdapter
    Friend WithEvents IDSchemeLimitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FK_SchemeID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tSchemeCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OptionCode As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
    Friend WithEvents dgv_tTariffCode As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
    Friend WithEvents FKAddInfoIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_tCRType As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents TRuleDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_tParm1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_tParm2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_tParm3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_tParm4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TParm5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tparm6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tparm7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TParm8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TStatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FKMesCodeIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_tNormalMessage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOverideMessageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblValueListTableAdapter1 As RenvaTro.dsSchemeLimitTableAdapters.tblValueListTableAdapter
End Class
