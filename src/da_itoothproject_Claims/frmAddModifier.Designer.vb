Namespace da_itoothproject_Claims
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmAddModifier
        Inherits System.Windows.Forms.Form

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.DsTariffAdd = New RenvaTro.dsTariffAdd()
            Me.TblModifierBindingSource = New System.Windows.Forms.BindingSource()
            Me.TblModifierTableAdapter = New RenvaTro.dsTariffAddTableAdapters.tblModifierTableAdapter()
            Me.DataGridView1 = New System.Windows.Forms.DataGridView()
            Me.Panel1 = New System.Windows.Forms.Panel()
            Me.Label1 = New System.Windows.Forms.Label()
            Me.Label2 = New System.Windows.Forms.Label()
            Me.txtTariffCode = New System.Windows.Forms.TextBox()
            Me.dtpDate = New System.Windows.Forms.DateTimePicker()
            Me.btnFind = New System.Windows.Forms.Button()
            Me.btnAdd = New System.Windows.Forms.Button()
            Me.btnDelete = New System.Windows.Forms.Button()
            Me.btnSave = New System.Windows.Forms.Button()
            CType(Me.DsTariffAdd, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TblModifierBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.Panel1.SuspendLayout()
            Me.SuspendLayout()
            '
            'DsTariffAdd, TblModifierBindingSource
            '
            Me.DsTariffAdd.DataSetName = "dsTariffAdd"
            Me.TblModifierBindingSource.DataMember = "tblModifier"
            Me.TblModifierBindingSource.DataSource = Me.DsTariffAdd
            '
            'DataGridView1: the modifiers, edited in place
            '
            Me.DataGridView1.AllowUserToAddRows = False
            Me.DataGridView1.AllowUserToDeleteRows = False
            Me.DataGridView1.DataSource = Me.TblModifierBindingSource
            Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.DataGridView1.Name = "DataGridView1"
            '
            'Panel1: tariff, date (unticked: all dates), Find, Add, Delete, Save
            '
            Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.txtTariffCode, Me.Label2, Me.dtpDate, Me.btnFind, Me.btnAdd, Me.btnDelete, Me.btnSave})
            Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Size = New System.Drawing.Size(800, 36)
            Me.Label1.AutoSize = True : Me.Label1.Location = New System.Drawing.Point(10, 11) : Me.Label1.Text = "Tariff code"
            Me.txtTariffCode.Location = New System.Drawing.Point(80, 8) : Me.txtTariffCode.Name = "txtTariffCode" : Me.txtTariffCode.Size = New System.Drawing.Size(80, 20)
            Me.Label2.AutoSize = True : Me.Label2.Location = New System.Drawing.Point(170, 11) : Me.Label2.Text = "Active on"
            Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
            Me.dtpDate.Location = New System.Drawing.Point(230, 8) : Me.dtpDate.Name = "dtpDate" : Me.dtpDate.ShowCheckBox = True : Me.dtpDate.Size = New System.Drawing.Size(110, 20)
            Me.dtpDate.Checked = False
            Me.btnFind.Location = New System.Drawing.Point(350, 6) : Me.btnFind.Name = "btnFind" : Me.btnFind.Size = New System.Drawing.Size(70, 24) : Me.btnFind.Text = "Find"
            Me.btnAdd.Location = New System.Drawing.Point(430, 6) : Me.btnAdd.Name = "btnAdd" : Me.btnAdd.Size = New System.Drawing.Size(70, 24) : Me.btnAdd.Text = "Add"
            Me.btnDelete.Location = New System.Drawing.Point(510, 6) : Me.btnDelete.Name = "btnDelete" : Me.btnDelete.Size = New System.Drawing.Size(70, 24) : Me.btnDelete.Text = "Delete"
            Me.btnSave.Location = New System.Drawing.Point(590, 6) : Me.btnSave.Name = "btnSave" : Me.btnSave.Size = New System.Drawing.Size(70, 24) : Me.btnSave.Text = "Save"
            '
            'frmAddModifier
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(800, 500)
            Me.Controls.Add(Me.DataGridView1)
            Me.Controls.Add(Me.Panel1)
            Me.Name = "frmAddModifier"
            Me.Text = "Manage Modifier Codes"
            CType(Me.DsTariffAdd, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TblModifierBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.Panel1.ResumeLayout(False)
            Me.Panel1.PerformLayout()
            Me.ResumeLayout(False)
        End Sub
        Friend WithEvents DsTariffAdd As RenvaTro.dsTariffAdd
        Friend WithEvents TblModifierBindingSource As System.Windows.Forms.BindingSource
        Friend WithEvents TblModifierTableAdapter As RenvaTro.dsTariffAddTableAdapters.tblModifierTableAdapter
        Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
        Friend WithEvents Panel1 As System.Windows.Forms.Panel
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents txtTariffCode As System.Windows.Forms.TextBox
        Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
        Friend WithEvents btnFind As System.Windows.Forms.Button
        Friend WithEvents btnAdd As System.Windows.Forms.Button
        Friend WithEvents btnDelete As System.Windows.Forms.Button
        Friend WithEvents btnSave As System.Windows.Forms.Button
    End Class
End Namespace
