<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMedMain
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMedMain))
        Me.TblMedTableAdapter1 = New RenvaTro.dsAdminTableAdapters.tblMedTableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNappiCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DPriceDateFromDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DPriceDateToDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TsizeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NStrengthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TUnitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FChargeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FDispChargeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TDosageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDateFromDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDateToDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TExclusionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TGenCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TGenDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TGenManufacturerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMimsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FWardChageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FTheathreChargeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VATDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblMedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAdmin = New RenvaTro.dsAdmin()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TblMedTableAdapter1
        '
        Me.TblMedTableAdapter1.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Aqua
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.TNappiCodeDataGridViewTextBoxColumn, Me.TNameDataGridViewTextBoxColumn, Me.DPriceDateFromDataGridViewTextBoxColumn, Me.DPriceDateToDataGridViewTextBoxColumn, Me.AmtDataGridViewTextBoxColumn, Me.NQtyDataGridViewTextBoxColumn, Me.TsizeDataGridViewTextBoxColumn, Me.NStrengthDataGridViewTextBoxColumn, Me.TUnitDataGridViewTextBoxColumn, Me.FChargeDataGridViewTextBoxColumn, Me.FDispChargeDataGridViewTextBoxColumn, Me.TDosageDataGridViewTextBoxColumn, Me.DDateFromDataGridViewTextBoxColumn, Me.DDateToDataGridViewTextBoxColumn, Me.TExclusionDataGridViewTextBoxColumn, Me.TGenCodeDataGridViewTextBoxColumn, Me.TGenDescDataGridViewTextBoxColumn, Me.TGenManufacturerDataGridViewTextBoxColumn, Me.TMimsDataGridViewTextBoxColumn, Me.FWardChageDataGridViewTextBoxColumn, Me.FTheathreChargeDataGridViewTextBoxColumn, Me.VATDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.TblMedBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(1, 28)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(1182, 683)
        Me.DataGridView1.TabIndex = 0
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'TNappiCodeDataGridViewTextBoxColumn
        '
        Me.TNappiCodeDataGridViewTextBoxColumn.DataPropertyName = "tNappiCode"
        Me.TNappiCodeDataGridViewTextBoxColumn.HeaderText = "Nappi Code"
        Me.TNappiCodeDataGridViewTextBoxColumn.Name = "TNappiCodeDataGridViewTextBoxColumn"
        '
        'TNameDataGridViewTextBoxColumn
        '
        Me.TNameDataGridViewTextBoxColumn.DataPropertyName = "tName"
        Me.TNameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.TNameDataGridViewTextBoxColumn.Name = "TNameDataGridViewTextBoxColumn"
        '
        'DPriceDateFromDataGridViewTextBoxColumn
        '
        Me.DPriceDateFromDataGridViewTextBoxColumn.DataPropertyName = "dPriceDateFrom"
        Me.DPriceDateFromDataGridViewTextBoxColumn.HeaderText = "DT Price From"
        Me.DPriceDateFromDataGridViewTextBoxColumn.Name = "DPriceDateFromDataGridViewTextBoxColumn"
        '
        'DPriceDateToDataGridViewTextBoxColumn
        '
        Me.DPriceDateToDataGridViewTextBoxColumn.DataPropertyName = "dPriceDateTo"
        Me.DPriceDateToDataGridViewTextBoxColumn.HeaderText = "DT Price To"
        Me.DPriceDateToDataGridViewTextBoxColumn.Name = "DPriceDateToDataGridViewTextBoxColumn"
        '
        'AmtDataGridViewTextBoxColumn
        '
        Me.AmtDataGridViewTextBoxColumn.DataPropertyName = "Amt"
        Me.AmtDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmtDataGridViewTextBoxColumn.Name = "AmtDataGridViewTextBoxColumn"
        '
        'NQtyDataGridViewTextBoxColumn
        '
        Me.NQtyDataGridViewTextBoxColumn.DataPropertyName = "nQty"
        Me.NQtyDataGridViewTextBoxColumn.HeaderText = "Qty"
        Me.NQtyDataGridViewTextBoxColumn.Name = "NQtyDataGridViewTextBoxColumn"
        '
        'TsizeDataGridViewTextBoxColumn
        '
        Me.TsizeDataGridViewTextBoxColumn.DataPropertyName = "tsize"
        Me.TsizeDataGridViewTextBoxColumn.HeaderText = "Size"
        Me.TsizeDataGridViewTextBoxColumn.Name = "TsizeDataGridViewTextBoxColumn"
        '
        'NStrengthDataGridViewTextBoxColumn
        '
        Me.NStrengthDataGridViewTextBoxColumn.DataPropertyName = "nStrength"
        Me.NStrengthDataGridViewTextBoxColumn.HeaderText = "Strength"
        Me.NStrengthDataGridViewTextBoxColumn.Name = "NStrengthDataGridViewTextBoxColumn"
        '
        'TUnitDataGridViewTextBoxColumn
        '
        Me.TUnitDataGridViewTextBoxColumn.DataPropertyName = "tUnit"
        Me.TUnitDataGridViewTextBoxColumn.HeaderText = "Unit"
        Me.TUnitDataGridViewTextBoxColumn.Name = "TUnitDataGridViewTextBoxColumn"
        '
        'FChargeDataGridViewTextBoxColumn
        '
        Me.FChargeDataGridViewTextBoxColumn.DataPropertyName = "fCharge"
        Me.FChargeDataGridViewTextBoxColumn.HeaderText = "Charge"
        Me.FChargeDataGridViewTextBoxColumn.Name = "FChargeDataGridViewTextBoxColumn"
        '
        'FDispChargeDataGridViewTextBoxColumn
        '
        Me.FDispChargeDataGridViewTextBoxColumn.DataPropertyName = "fDispCharge"
        Me.FDispChargeDataGridViewTextBoxColumn.HeaderText = "Disp Charge"
        Me.FDispChargeDataGridViewTextBoxColumn.Name = "FDispChargeDataGridViewTextBoxColumn"
        '
        'TDosageDataGridViewTextBoxColumn
        '
        Me.TDosageDataGridViewTextBoxColumn.DataPropertyName = "tDosage"
        Me.TDosageDataGridViewTextBoxColumn.HeaderText = "Dosage"
        Me.TDosageDataGridViewTextBoxColumn.Name = "TDosageDataGridViewTextBoxColumn"
        '
        'DDateFromDataGridViewTextBoxColumn
        '
        Me.DDateFromDataGridViewTextBoxColumn.DataPropertyName = "dDateFrom"
        Me.DDateFromDataGridViewTextBoxColumn.HeaderText = "DateFrom"
        Me.DDateFromDataGridViewTextBoxColumn.Name = "DDateFromDataGridViewTextBoxColumn"
        '
        'DDateToDataGridViewTextBoxColumn
        '
        Me.DDateToDataGridViewTextBoxColumn.DataPropertyName = "dDateTo"
        Me.DDateToDataGridViewTextBoxColumn.HeaderText = "DateTo"
        Me.DDateToDataGridViewTextBoxColumn.Name = "DDateToDataGridViewTextBoxColumn"
        '
        'TExclusionDataGridViewTextBoxColumn
        '
        Me.TExclusionDataGridViewTextBoxColumn.DataPropertyName = "tExclusion"
        Me.TExclusionDataGridViewTextBoxColumn.HeaderText = "Exclusion"
        Me.TExclusionDataGridViewTextBoxColumn.Name = "TExclusionDataGridViewTextBoxColumn"
        '
        'TGenCodeDataGridViewTextBoxColumn
        '
        Me.TGenCodeDataGridViewTextBoxColumn.DataPropertyName = "tGenCode"
        Me.TGenCodeDataGridViewTextBoxColumn.HeaderText = "GenCode"
        Me.TGenCodeDataGridViewTextBoxColumn.Name = "TGenCodeDataGridViewTextBoxColumn"
        '
        'TGenDescDataGridViewTextBoxColumn
        '
        Me.TGenDescDataGridViewTextBoxColumn.DataPropertyName = "tGenDesc"
        Me.TGenDescDataGridViewTextBoxColumn.HeaderText = "GenDesc"
        Me.TGenDescDataGridViewTextBoxColumn.Name = "TGenDescDataGridViewTextBoxColumn"
        '
        'TGenManufacturerDataGridViewTextBoxColumn
        '
        Me.TGenManufacturerDataGridViewTextBoxColumn.DataPropertyName = "tGenManufacturer"
        Me.TGenManufacturerDataGridViewTextBoxColumn.HeaderText = "GenManufacturer"
        Me.TGenManufacturerDataGridViewTextBoxColumn.Name = "TGenManufacturerDataGridViewTextBoxColumn"
        '
        'TMimsDataGridViewTextBoxColumn
        '
        Me.TMimsDataGridViewTextBoxColumn.DataPropertyName = "tMims"
        Me.TMimsDataGridViewTextBoxColumn.HeaderText = "Mims"
        Me.TMimsDataGridViewTextBoxColumn.Name = "TMimsDataGridViewTextBoxColumn"
        '
        'FWardChageDataGridViewTextBoxColumn
        '
        Me.FWardChageDataGridViewTextBoxColumn.DataPropertyName = "fWardChage"
        Me.FWardChageDataGridViewTextBoxColumn.HeaderText = "WardChage"
        Me.FWardChageDataGridViewTextBoxColumn.Name = "FWardChageDataGridViewTextBoxColumn"
        '
        'FTheathreChargeDataGridViewTextBoxColumn
        '
        Me.FTheathreChargeDataGridViewTextBoxColumn.DataPropertyName = "fTheathreCharge"
        Me.FTheathreChargeDataGridViewTextBoxColumn.HeaderText = "TheathreCharge"
        Me.FTheathreChargeDataGridViewTextBoxColumn.Name = "FTheathreChargeDataGridViewTextBoxColumn"
        '
        'VATDataGridViewTextBoxColumn
        '
        Me.VATDataGridViewTextBoxColumn.DataPropertyName = "VAT"
        Me.VATDataGridViewTextBoxColumn.HeaderText = "VAT"
        Me.VATDataGridViewTextBoxColumn.Name = "VATDataGridViewTextBoxColumn"
        '
        'TblMedBindingSource
        '
        Me.TblMedBindingSource.DataMember = "tblMed"
        Me.TblMedBindingSource.DataSource = Me.DsAdmin
        '
        'DsAdmin
        '
        Me.DsAdmin.DataSetName = "dsAdmin"
        Me.DsAdmin.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1187, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Linen
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripButton1.Text = "Add New Medicine"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripButton2.Text = "View Medicine Record"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripButton3.Text = "Delete Medicine Record"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripButton4.Text = "Exit"
        '
        'frmMedMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1187, 715)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "frmMedMain"
        Me.Text = "Medicine Master Grid"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAdmin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblMedTableAdapter1 As RenvaTro.dsAdminTableAdapters.tblMedTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TblMedBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsAdmin As RenvaTro.dsAdmin
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TNappiCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DPriceDateFromDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DPriceDateToDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TsizeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NStrengthDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TUnitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FChargeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FDispChargeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TDosageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DDateFromDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DDateToDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TExclusionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TGenCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TGenDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TGenManufacturerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TMimsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FWardChageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FTheathreChargeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VATDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
End Class
