Namespace TariffDll
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmAddTariff
        Inherits System.Windows.Forms.Form

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.DsTariffAdd = New RenvaTro.dsTariffAdd()
            Me.TblTariffBindingSource = New System.Windows.Forms.BindingSource()
            Me.TblTariffTableAdapter = New RenvaTro.dsTariffAddTableAdapters.tblTariffTableAdapter()
            Me.DataGridView1 = New System.Windows.Forms.DataGridView()
            Me.Panel1 = New System.Windows.Forms.Panel()
            Me.Panel2 = New System.Windows.Forms.Panel()
            Me.Label1 = New System.Windows.Forms.Label()
            Me.Label2 = New System.Windows.Forms.Label()
            Me.Label3 = New System.Windows.Forms.Label()
            Me.Label4 = New System.Windows.Forms.Label()
            Me.Label5 = New System.Windows.Forms.Label()
            Me.Label6 = New System.Windows.Forms.Label()
            Me.Label7 = New System.Windows.Forms.Label()
            Me.Label8 = New System.Windows.Forms.Label()
            Me.Label9 = New System.Windows.Forms.Label()
            Me.Label10 = New System.Windows.Forms.Label()
            Me.Label11 = New System.Windows.Forms.Label()
            Me.Label12 = New System.Windows.Forms.Label()
            Me.txtTariffCode = New System.Windows.Forms.TextBox()
            Me.txtDesc = New System.Windows.Forms.TextBox()
            Me.txtDicipline = New System.Windows.Forms.TextBox()
            Me.txtUnits = New System.Windows.Forms.TextBox()
            Me.txtFee = New System.Windows.Forms.TextBox()
            Me.txtPrice = New System.Windows.Forms.TextBox()
            Me.txtNHRPL = New System.Windows.Forms.TextBox()
            Me.txtSADA = New System.Windows.Forms.TextBox()
            Me.txtCOIID = New System.Windows.Forms.TextBox()
            Me.txtNVA = New System.Windows.Forms.TextBox()
            Me.dtpActive = New System.Windows.Forms.DateTimePicker()
            Me.dtpInActive = New System.Windows.Forms.DateTimePicker()
            Me.btnFind = New System.Windows.Forms.Button()
            Me.btnImport = New System.Windows.Forms.Button()
            Me.btnCopy = New System.Windows.Forms.Button()
            Me.btnSave = New System.Windows.Forms.Button()
            CType(Me.DsTariffAdd, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TblTariffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.Panel1.SuspendLayout()
            Me.Panel2.SuspendLayout()
            Me.SuspendLayout()
            '
            'DsTariffAdd, TblTariffBindingSource
            '
            Me.DsTariffAdd.DataSetName = "dsTariffAdd"
            Me.TblTariffBindingSource.DataMember = "tblTariff"
            Me.TblTariffBindingSource.DataSource = Me.DsTariffAdd
            '
            'DataGridView1: the periods the code already has
            '
            Me.DataGridView1.AllowUserToAddRows = False
            Me.DataGridView1.AllowUserToDeleteRows = False
            Me.DataGridView1.DataSource = Me.TblTariffBindingSource
            Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.DataGridView1.Name = "DataGridView1"
            Me.DataGridView1.ReadOnly = True
            Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
            '
            'Panel1: code, Find, Import rates
            '
            Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.txtTariffCode, Me.btnFind, Me.btnImport})
            Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Size = New System.Drawing.Size(800, 36)
            Me.Label1.AutoSize = True : Me.Label1.Location = New System.Drawing.Point(10, 11) : Me.Label1.Text = "Tariff code"
            Me.txtTariffCode.Location = New System.Drawing.Point(80, 8) : Me.txtTariffCode.Name = "txtTariffCode" : Me.txtTariffCode.Size = New System.Drawing.Size(90, 20)
            Me.btnFind.Location = New System.Drawing.Point(180, 6) : Me.btnFind.Name = "btnFind" : Me.btnFind.Size = New System.Drawing.Size(75, 24) : Me.btnFind.Text = "Find"
            Me.btnImport.Location = New System.Drawing.Point(265, 6) : Me.btnImport.Name = "btnImport" : Me.btnImport.Size = New System.Drawing.Size(100, 24) : Me.btnImport.Text = "Import rates..."
            '
            'Panel2: the new tariff or period
            '
            Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.txtDesc, Me.Label3, Me.txtDicipline, Me.Label4, Me.txtUnits, Me.Label5, Me.txtFee, _
                Me.Label6, Me.txtPrice, Me.Label7, Me.dtpActive, Me.Label8, Me.dtpInActive, Me.Label9, Me.txtNHRPL, Me.Label10, Me.txtSADA, Me.Label11, Me.txtCOIID, _
                Me.Label12, Me.txtNVA, Me.btnCopy, Me.btnSave})
            Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.Panel2.Name = "Panel2"
            Me.Panel2.Size = New System.Drawing.Size(800, 96)
            Me.Label2.AutoSize = True : Me.Label2.Location = New System.Drawing.Point(10, 6) : Me.Label2.Text = "Description"
            Me.txtDesc.Location = New System.Drawing.Point(10, 22) : Me.txtDesc.Name = "txtDesc" : Me.txtDesc.Size = New System.Drawing.Size(200, 20)
            Me.Label3.AutoSize = True : Me.Label3.Location = New System.Drawing.Point(220, 6) : Me.Label3.Text = "Discipline"
            Me.txtDicipline.Location = New System.Drawing.Point(220, 22) : Me.txtDicipline.Name = "txtDicipline" : Me.txtDicipline.Size = New System.Drawing.Size(60, 20)
            Me.Label4.AutoSize = True : Me.Label4.Location = New System.Drawing.Point(290, 6) : Me.Label4.Text = "Units"
            Me.txtUnits.Location = New System.Drawing.Point(290, 22) : Me.txtUnits.Name = "txtUnits" : Me.txtUnits.Size = New System.Drawing.Size(50, 20)
            Me.Label5.AutoSize = True : Me.Label5.Location = New System.Drawing.Point(350, 6) : Me.Label5.Text = "Fee structure"
            Me.txtFee.Location = New System.Drawing.Point(350, 22) : Me.txtFee.Name = "txtFee" : Me.txtFee.Size = New System.Drawing.Size(70, 20)
            Me.Label6.AutoSize = True : Me.Label6.Location = New System.Drawing.Point(430, 6) : Me.Label6.Text = "Price structure"
            Me.txtPrice.Location = New System.Drawing.Point(430, 22) : Me.txtPrice.Name = "txtPrice" : Me.txtPrice.Size = New System.Drawing.Size(70, 20)
            Me.Label7.AutoSize = True : Me.Label7.Location = New System.Drawing.Point(510, 6) : Me.Label7.Text = "Active from"
            Me.dtpActive.Format = System.Windows.Forms.DateTimePickerFormat.Short
            Me.dtpActive.Location = New System.Drawing.Point(510, 22) : Me.dtpActive.Name = "dtpActive" : Me.dtpActive.Size = New System.Drawing.Size(100, 20)
            Me.Label8.AutoSize = True : Me.Label8.Location = New System.Drawing.Point(620, 6) : Me.Label8.Text = "Inactive from"
            Me.dtpInActive.Format = System.Windows.Forms.DateTimePickerFormat.Short
            Me.dtpInActive.Location = New System.Drawing.Point(620, 22) : Me.dtpInActive.Name = "dtpInActive" : Me.dtpInActive.Size = New System.Drawing.Size(100, 20)
            Me.Label9.AutoSize = True : Me.Label9.Location = New System.Drawing.Point(10, 50) : Me.Label9.Text = "NHRPL amount"
            Me.txtNHRPL.Location = New System.Drawing.Point(10, 66) : Me.txtNHRPL.Name = "txtNHRPL" : Me.txtNHRPL.Size = New System.Drawing.Size(70, 20)
            Me.Label10.AutoSize = True : Me.Label10.Location = New System.Drawing.Point(90, 50) : Me.Label10.Text = "SADA amount"
            Me.txtSADA.Location = New System.Drawing.Point(90, 66) : Me.txtSADA.Name = "txtSADA" : Me.txtSADA.Size = New System.Drawing.Size(70, 20)
            Me.Label11.AutoSize = True : Me.Label11.Location = New System.Drawing.Point(170, 50) : Me.Label11.Text = "COIID amount"
            Me.txtCOIID.Location = New System.Drawing.Point(170, 66) : Me.txtCOIID.Name = "txtCOIID" : Me.txtCOIID.Size = New System.Drawing.Size(70, 20)
            Me.Label12.AutoSize = True : Me.Label12.Location = New System.Drawing.Point(250, 50) : Me.Label12.Text = "NVA amount"
            Me.txtNVA.Location = New System.Drawing.Point(250, 66) : Me.txtNVA.Name = "txtNVA" : Me.txtNVA.Size = New System.Drawing.Size(70, 20)
            Me.btnCopy.Location = New System.Drawing.Point(350, 64) : Me.btnCopy.Name = "btnCopy" : Me.btnCopy.Size = New System.Drawing.Size(110, 24) : Me.btnCopy.Text = "Copy selected"
            Me.btnSave.Location = New System.Drawing.Point(470, 64) : Me.btnSave.Name = "btnSave" : Me.btnSave.Size = New System.Drawing.Size(110, 24) : Me.btnSave.Text = "Add tariff"
            '
            'frmAddTariff
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(800, 500)
            Me.Controls.Add(Me.DataGridView1)
            Me.Controls.Add(Me.Panel2)
            Me.Controls.Add(Me.Panel1)
            Me.Name = "frmAddTariff"
            Me.Text = "Add / Copy Tariffs"
            CType(Me.DsTariffAdd, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TblTariffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.Panel1.ResumeLayout(False)
            Me.Panel1.PerformLayout()
            Me.Panel2.ResumeLayout(False)
            Me.Panel2.PerformLayout()
            Me.ResumeLayout(False)
        End Sub
        Friend WithEvents DsTariffAdd As RenvaTro.dsTariffAdd
        Friend WithEvents TblTariffBindingSource As System.Windows.Forms.BindingSource
        Friend WithEvents TblTariffTableAdapter As RenvaTro.dsTariffAddTableAdapters.tblTariffTableAdapter
        Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
        Friend WithEvents Panel1 As System.Windows.Forms.Panel
        Friend WithEvents Panel2 As System.Windows.Forms.Panel
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents Label3 As System.Windows.Forms.Label
        Friend WithEvents Label4 As System.Windows.Forms.Label
        Friend WithEvents Label5 As System.Windows.Forms.Label
        Friend WithEvents Label6 As System.Windows.Forms.Label
        Friend WithEvents Label7 As System.Windows.Forms.Label
        Friend WithEvents Label8 As System.Windows.Forms.Label
        Friend WithEvents Label9 As System.Windows.Forms.Label
        Friend WithEvents Label10 As System.Windows.Forms.Label
        Friend WithEvents Label11 As System.Windows.Forms.Label
        Friend WithEvents Label12 As System.Windows.Forms.Label
        Friend WithEvents txtTariffCode As System.Windows.Forms.TextBox
        Friend WithEvents txtDesc As System.Windows.Forms.TextBox
        Friend WithEvents txtDicipline As System.Windows.Forms.TextBox
        Friend WithEvents txtUnits As System.Windows.Forms.TextBox
        Friend WithEvents txtFee As System.Windows.Forms.TextBox
        Friend WithEvents txtPrice As System.Windows.Forms.TextBox
        Friend WithEvents txtNHRPL As System.Windows.Forms.TextBox
        Friend WithEvents txtSADA As System.Windows.Forms.TextBox
        Friend WithEvents txtCOIID As System.Windows.Forms.TextBox
        Friend WithEvents txtNVA As System.Windows.Forms.TextBox
        Friend WithEvents dtpActive As System.Windows.Forms.DateTimePicker
        Friend WithEvents dtpInActive As System.Windows.Forms.DateTimePicker
        Friend WithEvents btnFind As System.Windows.Forms.Button
        Friend WithEvents btnImport As System.Windows.Forms.Button
        Friend WithEvents btnCopy As System.Windows.Forms.Button
        Friend WithEvents btnSave As System.Windows.Forms.Button
    End Class
End Namespace
