Namespace TariffDll
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmViewTariff_New
        Inherits System.Windows.Forms.Form

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.DsTariffAdd = New RenvaTro.dsTariffAdd()
            Me.TblTariffBindingSource = New System.Windows.Forms.BindingSource()
            Me.TblTariffTableAdapter = New RenvaTro.dsTariffAddTableAdapters.tblTariffTableAdapter()
            Me.DataGridView1 = New System.Windows.Forms.DataGridView()
            Me.Panel1 = New System.Windows.Forms.Panel()
            Me.Label1 = New System.Windows.Forms.Label()
            Me.Label2 = New System.Windows.Forms.Label()
            Me.txtTariffCode = New System.Windows.Forms.TextBox()
            Me.txtDicipline = New System.Windows.Forms.TextBox()
            Me.btnFind = New System.Windows.Forms.Button()
            Me.btnSave = New System.Windows.Forms.Button()
            CType(Me.DsTariffAdd, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TblTariffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.Panel1.SuspendLayout()
            Me.SuspendLayout()
            '
            'DsTariffAdd, TblTariffBindingSource
            '
            Me.DsTariffAdd.DataSetName = "dsTariffAdd"
            Me.TblTariffBindingSource.DataMember = "tblTariff"
            Me.TblTariffBindingSource.DataSource = Me.DsTariffAdd
            '
            'DataGridView1: the tariff's periods, edited in place
            '
            Me.DataGridView1.AllowUserToAddRows = False
            Me.DataGridView1.AllowUserToDeleteRows = False
            Me.DataGridView1.DataSource = Me.TblTariffBindingSource
            Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.DataGridView1.Name = "DataGridView1"
            '
            'Panel1
            '
            Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.txtTariffCode, Me.Label2, Me.txtDicipline, Me.btnFind, Me.btnSave})
            Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Size = New System.Drawing.Size(800, 36)
            Me.Label1.AutoSize = True : Me.Label1.Location = New System.Drawing.Point(10, 11) : Me.Label1.Text = "Tariff code"
            Me.txtTariffCode.Location = New System.Drawing.Point(80, 8) : Me.txtTariffCode.Name = "txtTariffCode" : Me.txtTariffCode.Size = New System.Drawing.Size(90, 20)
            Me.Label2.AutoSize = True : Me.Label2.Location = New System.Drawing.Point(185, 11) : Me.Label2.Text = "Discipline"
            Me.txtDicipline.Location = New System.Drawing.Point(245, 8) : Me.txtDicipline.Name = "txtDicipline" : Me.txtDicipline.Size = New System.Drawing.Size(70, 20)
            Me.btnFind.Location = New System.Drawing.Point(330, 6) : Me.btnFind.Name = "btnFind" : Me.btnFind.Size = New System.Drawing.Size(75, 24) : Me.btnFind.Text = "Find"
            Me.btnSave.Location = New System.Drawing.Point(415, 6) : Me.btnSave.Name = "btnSave" : Me.btnSave.Size = New System.Drawing.Size(75, 24) : Me.btnSave.Text = "Save"
            Me.AcceptButton = Me.btnFind
            '
            'frmViewTariff_New
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(800, 500)
            Me.Controls.Add(Me.DataGridView1)
            Me.Controls.Add(Me.Panel1)
            Me.Name = "frmViewTariff_New"
            Me.Text = "View / Edit Tariffs"
            CType(Me.DsTariffAdd, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TblTariffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.Panel1.ResumeLayout(False)
            Me.Panel1.PerformLayout()
            Me.ResumeLayout(False)
        End Sub
        Friend WithEvents DsTariffAdd As RenvaTro.dsTariffAdd
        Friend WithEvents TblTariffBindingSource As System.Windows.Forms.BindingSource
        Friend WithEvents TblTariffTableAdapter As RenvaTro.dsTariffAddTableAdapters.tblTariffTableAdapter
        Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
        Friend WithEvents Panel1 As System.Windows.Forms.Panel
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents txtTariffCode As System.Windows.Forms.TextBox
        Friend WithEvents txtDicipline As System.Windows.Forms.TextBox
        Friend WithEvents btnFind As System.Windows.Forms.Button
        Friend WithEvents btnSave As System.Windows.Forms.Button
    End Class
End Namespace
