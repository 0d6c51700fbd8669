<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSecControls2Users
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSecControls2Users))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ControlsToRolesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSecurity = New RenvaTro.dsSecurity()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSecurityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView2 = New RenvaTro.RowValidatingDataGridView()
        Me.ControlsToUsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsersTableAdapter1 = New RenvaTro.dsSecurityTableAdapters.UsersTableAdapter()
        Me.ControlsToRolesTableAdapter = New RenvaTro.dsSecurityTableAdapters.ControlsToRolesTableAdapter()
        Me.ControlsToUsersTableAdapter = New RenvaTro.dsSecurityTableAdapters.ControlsToUsersTableAdapter()
        Me.FKRoleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvMain = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvSub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvSubSub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvisibleDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DisabledDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv2User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv2Main = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv2Sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv2SubSub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv2Desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv2UpdateUser = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv2UpdateDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlsToRolesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSecurity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSecurityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlsToUsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView2)
        Me.SplitContainer1.Size = New System.Drawing.Size(760, 508)
        Me.SplitContainer1.SplitterDistance = 253
        Me.SplitContainer1.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FKRoleDataGridViewTextBoxColumn, Me.dgvMain, Me.dgvSub, Me.dgvSubSub, Me.dgv_Desc, Me.InvisibleDataGridViewCheckBoxColumn, Me.DisabledDataGridViewCheckBoxColumn, Me.IdDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ControlsToRolesBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(10, 134)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(240, 362)
        Me.DataGridView1.TabIndex = 0
        '
        'ControlsToRolesBindingSource
        '
        Me.ControlsToRolesBindingSource.DataMember = "ControlsToRoles"
        Me.ControlsToRolesBindingSource.DataSource = Me.DsSecurity
        '
        'DsSecurity
        '
        Me.DsSecurity.DataSetName = "dsSecurity"
        Me.DsSecurity.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(247, 100)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select User"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.UsersBindingSource
        Me.ComboBox1.DisplayMember = "Name"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(20, 66)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.ValueMember = "UserID"
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.DsSecurity
        '
        'DsSecurityBindingSource
        '
        Me.DsSecurityBindingSource.DataSource = Me.DsSecurity
        Me.DsSecurityBindingSource.Position = 0
        '
        'DataGridView2
        '
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv2User, Me.dgv2Main, Me.dgv2Sub, Me.dgv2SubSub, Me.dgv2Desc, Me.dgv2UpdateUser, Me.dgv2UpdateDate, Me.IdDataGridViewTextBoxColumn1})
        Me.DataGridView2.DataSource = Me.ControlsToUsersBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(503, 508)
        Me.DataGridView2.TabIndex = 0
        '
        'ControlsToUsersBindingSource
        '
        Me.ControlsToUsersBindingSource.DataMember = "ControlsToUsers"
        Me.ControlsToUsersBindingSource.DataSource = Me.DsSecurity
        '
        'UsersTableAdapter1
        '
        Me.UsersTableAdapter1.ClearBeforeFill = True
        '
        'ControlsToRolesTableAdapter
        '
        Me.ControlsToRolesTableAdapter.ClearBeforeFill = True
        '
        'ControlsToUsersTableAdapter
        '
        Me.ControlsToUsersTableAdapter.ClearBeforeFill = True
        '
        'FKRoleDataGridViewTextBoxColumn
        '
        Me.FKRoleDataGridViewTextBoxColumn.DataPropertyName = "FKRole"
        Me.FKRoleDataGridViewTextBoxColumn.HeaderText = "FKRole"
        Me.FKRoleDataGridViewTextBoxColumn.Name = "FKRoleDataGridViewTextBoxColumn"
        Me.FKRoleDataGridViewTextBoxColumn.ReadOnly = True
        Me.FKRoleDataGridViewTextBoxColumn.Visible = False
        '
        'dgvMain
        '
        Me.dgvMain.DataPropertyName = "MainMenuItem"
        Me.dgvMain.HeaderText = "MainMenuItem"
        Me.dgvMain.Name = "dgvMain"
        Me.dgvMain.ReadOnly = True
        Me.dgvMain.Visible = False
        '
        'dgvSub
        '
        Me.dgvSub.DataPropertyName = "SubMenuItem"
        Me.dgvSub.HeaderText = "SubMenuItem"
        Me.dgvSub.Name = "dgvSub"
        Me.dgvSub.ReadOnly = True
        Me.dgvSub.Visible = False
        '
        'dgvSubSub
        '
        Me.dgvSubSub.DataPropertyName = "SubSubMenuItem"
        Me.dgvSubSub.HeaderText = "SubSubMenuItem"
        Me.dgvSubSub.Name = "dgvSubSub"
        Me.dgvSubSub.ReadOnly = True
        Me.dgvSubSub.Visible = False
        '
        'dgv_Desc
        '
        Me.dgv_Desc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.dgv_Desc.DataPropertyName = "Description"
        Me.dgv_Desc.HeaderText = "Description"
        Me.dgv_Desc.Name = "dgv_Desc"
        Me.dgv_Desc.ReadOnly = True
        Me.dgv_Desc.Width = 85
        '
        'InvisibleDataGridViewCheckBoxColumn
        '
        Me.InvisibleDataGridViewCheckBoxColumn.DataPropertyName = "Invisible"
        Me.InvisibleDataGridViewCheckBoxColumn.HeaderText = "Invisible"
        Me.InvisibleDataGridViewCheckBoxColumn.Name = "InvisibleDataGridViewCheckBoxColumn"
        Me.InvisibleDataGridViewCheckBoxColumn.ReadOnly = True
        Me.InvisibleDataGridViewCheckBoxColumn.Visible = False
        '
        'DisabledDataGridViewCheckBoxColumn
        '
        Me.DisabledDataGridViewCheckBoxColumn.DataPropertyName = "Disabled"
        Me.DisabledDataGridViewCheckBoxColumn.HeaderText = "Disabled"
        Me.DisabledDataGridViewCheckBoxColumn.Name = "DisabledDataGridViewCheckBoxColumn"
        Me.DisabledDataGridViewCheckBoxColumn.ReadOnly = True
        Me.DisabledDataGridViewCheckBoxColumn.Visible = False
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'dgv2User
        '
        Me.dgv2User.DataPropertyName = "UserName"
        Me.dgv2User.HeaderText = "UserName"
        Me.dgv2User.Name = "dgv2User"
        '
        'dgv2Main
        '
        Me.dgv2Main.DataPropertyName = "MainMenuItem"
        Me.dgv2Main.HeaderText = "MainMenuItem"
        Me.dgv2Main.Name = "dgv2Main"
        '
        'dgv2Sub
        '
        Me.dgv2Sub.DataPropertyName = "SubMenuItem"
        Me.dgv2Sub.HeaderText = "SubMenuItem"
        Me.dgv2Sub.Name = "dgv2Sub"
        '
        'dgv2SubSub
        '
        Me.dgv2SubSub.DataPropertyName = "SubSubMenuItem"
        Me.dgv2SubSub.HeaderText = "SubSubMenuItem"
        Me.dgv2SubSub.Name = "dgv2SubSub"
        '
        'dgv2Desc
        '
        Me.dgv2Desc.DataPropertyName = "Description"
        Me.dgv2Desc.HeaderText = "Description"
        Me.dgv2Desc.Name = "dgv2Desc"
        '
        'dgv2UpdateUser
        '
        Me.dgv2UpdateUser.DataPropertyName = "txtLUPUser"
        Me.dgv2UpdateUser.HeaderText = "txtLUPUser"
        Me.dgv2UpdateUser.Name = "dgv2UpdateUser"
        '
        'dgv2UpdateDate
        '
        Me.dgv2UpdateDate.DataPropertyName = "dteLUPDate"
        Me.dgv2UpdateDate.HeaderText = "dteLUPDate"
        Me.dgv2UpdateDate.Name = "dgv2UpdateDate"
        '
        'IdDataGridViewTextBoxColumn1
        '
        Me.IdDataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn1.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn1.Name = "IdDataGridViewTextBoxColumn1"
        Me.IdDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ToolStripContainer1
        '
        Me.ToolStripContainer1.BottomToolStripPanelVisible = False
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.AutoScroll = True
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.SplitContainer1)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(760, 508)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.LeftToolStripPanelVisible = False
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.RightToolStripPanelVisible = False
        Me.ToolStripContainer1.Size = New System.Drawing.Size(760, 533)
        Me.ToolStripContainer1.TabIndex = 1
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip1)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(155, 25)
        Me.ToolStrip1.TabIndex = 0
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripButton1.Text = "Save"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(71, 22)
        Me.ToolStripButton2.Text = "Cancel & Exit"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'frmSecControls2Users
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 533)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Name = "frmSecControls2Users"
        Me.Text = "frmSecControls2Users"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlsToRolesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSecurity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSecurityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlsToUsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsSecurityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsSecurity As RenvaTro.dsSecurity
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents UsersTableAdapter1 As RenvaTro.dsSecurityTableAdapters.UsersTableAdapter
    Friend WithEvents ControlsToRolesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ControlsToRolesTableAdapter As RenvaTro.dsSecurityTableAdapters.ControlsToRolesTableAdapter
    Friend WithEvents DataGridView2 As RenvaTro.RowValidatingDataGridView
    Friend WithEvents ControlsToUsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ControlsToUsersTableAdapter As RenvaTro.dsSecurityTableAdapters.ControlsToUsersTableAdapter
    Friend WithEvents FKRoleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvMain As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvSub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvSubSub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvisibleDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DisabledDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv2User As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv2Main As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv2Sub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv2SubSub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv2Desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv2UpdateUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv2UpdateDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
End Class
