Namespace Global.HCPdll
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmHCPMainGrid
        Inherits System.Windows.Forms.Form

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.DsClaims = New RenvaTro.dsClaims()
            Me.TblMHCPBindingSource = New System.Windows.Forms.BindingSource()
            Me.TblMHCPTableAdapter = New RenvaTro.dsClaimsTableAdapters.tblMHCPTableAdapter()
            Me.DataGridView1 = New System.Windows.Forms.DataGridView()
            Me.Panel1 = New System.Windows.Forms.Panel()
            Me.Label1 = New System.Windows.Forms.Label()
            Me.Label2 = New System.Windows.Forms.Label()
            Me.Label3 = New System.Windows.Forms.Label()
            Me.Label4 = New System.Windows.Forms.Label()
            Me.Label5 = New System.Windows.Forms.Label()
            Me.Label6 = New System.Windows.Forms.Label()
            Me.Label7 = New System.Windows.Forms.Label()
            Me.Label8 = New System.Windows.Forms.Label()
            Me.txtPracNo = New System.Windows.Forms.TextBox()
            Me.txtGrpPracNo = New System.Windows.Forms.TextBox()
            Me.txtTitle = New System.Windows.Forms.TextBox()
            Me.txtInitials = New System.Windows.Forms.TextBox()
            Me.txtSurname = New System.Windows.Forms.TextBox()
            Me.txtPracticeName = New System.Windows.Forms.TextBox()
            Me.txtDicipline = New System.Windows.Forms.TextBox()
            Me.txtStatus = New System.Windows.Forms.TextBox()
            Me.btnNew = New System.Windows.Forms.Button()
            Me.btnSave = New System.Windows.Forms.Button()
            CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TblMHCPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.Panel1.SuspendLayout()
            Me.SuspendLayout()
            '
            'DsClaims
            '
            Me.DsClaims.DataSetName = "dsClaims"
            '
            'TblMHCPBindingSource
            '
            Me.TblMHCPBindingSource.DataMember = "tblMHCP"
            Me.TblMHCPBindingSource.DataSource = Me.DsClaims
            '
            'DataGridView1
            '
            Me.DataGridView1.AllowUserToAddRows = False
            Me.DataGridView1.AllowUserToDeleteRows = False
            Me.DataGridView1.DataSource = Me.TblMHCPBindingSource
            Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.DataGridView1.Name = "DataGridView1"
            Me.DataGridView1.ReadOnly = True
            Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
            '
            'Panel1
            '
            Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.txtPracNo, Me.Label2, Me.txtGrpPracNo, Me.Label3, Me.txtTitle, _
                Me.Label4, Me.txtInitials, Me.Label5, Me.txtSurname, Me.Label6, Me.txtPracticeName, Me.Label7, Me.txtDicipline, Me.Label8, Me.txtStatus, Me.btnNew, Me.btnSave})
            Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Size = New System.Drawing.Size(800, 92)
            '
            'Labels and the provider's fields, bound to the current provider
            '
            Me.Label1.AutoSize = True : Me.Label1.Location = New System.Drawing.Point(10, 8) : Me.Label1.Text = "Practice no"
            Me.Label2.AutoSize = True : Me.Label2.Location = New System.Drawing.Point(130, 8) : Me.Label2.Text = "Group practice no"
            Me.Label3.AutoSize = True : Me.Label3.Location = New System.Drawing.Point(250, 8) : Me.Label3.Text = "Title"
            Me.Label4.AutoSize = True : Me.Label4.Location = New System.Drawing.Point(370, 8) : Me.Label4.Text = "Initials"
            Me.Label5.AutoSize = True : Me.Label5.Location = New System.Drawing.Point(10, 48) : Me.Label5.Text = "Surname"
            Me.Label6.AutoSize = True : Me.Label6.Location = New System.Drawing.Point(130, 48) : Me.Label6.Text = "Practice name"
            Me.Label7.AutoSize = True : Me.Label7.Location = New System.Drawing.Point(250, 48) : Me.Label7.Text = "Discipline"
            Me.Label8.AutoSize = True : Me.Label8.Location = New System.Drawing.Point(370, 48) : Me.Label8.Text = "Status"
            Me.txtPracNo.Location = New System.Drawing.Point(10, 24) : Me.txtPracNo.Name = "txtPracNo" : Me.txtPracNo.Size = New System.Drawing.Size(110, 20)
            Me.txtPracNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "nPracNo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
            Me.txtGrpPracNo.Location = New System.Drawing.Point(130, 24) : Me.txtGrpPracNo.Name = "txtGrpPracNo" : Me.txtGrpPracNo.Size = New System.Drawing.Size(110, 20)
            Me.txtGrpPracNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "nGrpPracNo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
            Me.txtTitle.Location = New System.Drawing.Point(250, 24) : Me.txtTitle.Name = "txtTitle" : Me.txtTitle.Size = New System.Drawing.Size(110, 20)
            Me.txtTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tTitle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
            Me.txtInitials.Location = New System.Drawing.Point(370, 24) : Me.txtInitials.Name = "txtInitials" : Me.txtInitials.Size = New System.Drawing.Size(110, 20)
            Me.txtInitials.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tInitials", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
            Me.txtSurname.Location = New System.Drawing.Point(10, 64) : Me.txtSurname.Name = "txtSurname" : Me.txtSurname.Size = New System.Drawing.Size(110, 20)
            Me.txtSurname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tSurname", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
            Me.txtPracticeName.Location = New System.Drawing.Point(130, 64) : Me.txtPracticeName.Name = "txtPracticeName" : Me.txtPracticeName.Size = New System.Drawing.Size(110, 20)
            Me.txtPracticeName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tPracticeName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
            Me.txtDicipline.Location = New System.Drawing.Point(250, 64) : Me.txtDicipline.Name = "txtDicipline" : Me.txtDicipline.Size = New System.Drawing.Size(110, 20)
            Me.txtDicipline.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "fk_Values_Dicipline", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
            Me.txtStatus.Location = New System.Drawing.Point(370, 64) : Me.txtStatus.Name = "txtStatus" : Me.txtStatus.Size = New System.Drawing.Size(110, 20)
            Me.txtStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMHCPBindingSource, "tStatus", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
            '
            'btnNew, btnSave
            '
            Me.btnNew.Location = New System.Drawing.Point(500, 22) : Me.btnNew.Name = "btnNew" : Me.btnNew.Size = New System.Drawing.Size(90, 24) : Me.btnNew.Text = "New provider"
            Me.btnSave.Location = New System.Drawing.Point(500, 62) : Me.btnSave.Name = "btnSave" : Me.btnSave.Size = New System.Drawing.Size(90, 24) : Me.btnSave.Text = "Save"
            '
            'frmHCPMainGrid
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(800, 500)
            Me.Controls.Add(Me.DataGridView1)
            Me.Controls.Add(Me.Panel1)
            Me.Name = "frmHCPMainGrid"
            Me.Text = "Health Care Professionals"
            CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TblMHCPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.Panel1.ResumeLayout(False)
            Me.Panel1.PerformLayout()
            Me.ResumeLayout(False)
        End Sub
        Friend WithEvents DsClaims As RenvaTro.dsClaims
        Friend WithEvents TblMHCPBindingSource As System.Windows.Forms.BindingSource
        Friend WithEvents TblMHCPTableAdapter As RenvaTro.dsClaimsTableAdapters.tblMHCPTableAdapter
        Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
        Friend WithEvents Panel1 As System.Windows.Forms.Panel
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents Label3 As System.Windows.Forms.Label
        Friend WithEvents Label4 As System.Windows.Forms.Label
        Friend WithEvents Label5 As System.Windows.Forms.Label
        Friend WithEvents Label6 As System.Windows.Forms.Label
        Friend WithEvents Label7 As System.Windows.Forms.Label
        Friend WithEvents Label8 As System.Windows.Forms.Label
        Friend WithEvents txtPracNo As System.Windows.Forms.TextBox
        Friend WithEvents txtGrpPracNo As System.Windows.Forms.TextBox
        Friend WithEvents txtTitle As System.Windows.Forms.TextBox
        Friend WithEvents txtInitials As System.Windows.Forms.TextBox
        Friend WithEvents txtSurname As System.Windows.Forms.TextBox
        Friend WithEvents txtPracticeName As System.Windows.Forms.TextBox
        Friend WithEvents txtDicipline As System.Windows.Forms.TextBox
        Friend WithEvents txtStatus As System.Windows.Forms.TextBox
        Friend WithEvents btnNew As System.Windows.Forms.Button
        Friend WithEvents btnSave As System.Windows.Forms.Button
    End Class
End Namespace
