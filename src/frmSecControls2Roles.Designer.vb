<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSecControls2Roles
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
        Me.DataGridView1 = New RenvaTro.RowValidatingDataGridView()
        Me.DsSecurity = New RenvaTro.dsSecurity()
        Me.ControlsToRolesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ControlsToRolesTableAdapter = New RenvaTro.dsSecurityTableAdapters.ControlsToRolesTableAdapter()
        Me.FKRoleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainMenuItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubMenuItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubSubMenuItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvisibleDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DisabledDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSecurity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlsToRolesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FKRoleDataGridViewTextBoxColumn, Me.MainMenuItemDataGridViewTextBoxColumn, Me.SubMenuItemDataGridViewTextBoxColumn, Me.SubSubMenuItemDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.InvisibleDataGridViewCheckBoxColumn, Me.DisabledDataGridViewCheckBoxColumn})
        Me.DataGridView1.DataSource = Me.ControlsToRolesBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(821, 486)
        Me.DataGridView1.TabIndex = 0
        '
        'DsSecurity
        '
        Me.DsSecurity.DataSetName = "dsSecurity"
        Me.DsSecurity.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ControlsToRolesBindingSource
        '
        Me.ControlsToRolesBindingSource.DataMember = "ControlsToRoles"
        Me.ControlsToRolesBindingSource.DataSource = Me.DsSecurity
        '
        'ControlsToRolesTableAdapter
        '
        Me.ControlsToRolesTableAdapter.ClearBeforeFill = True
        '
        'FKRoleDataGridViewTextBoxColumn
        '
        Me.FKRoleDataGridViewTextBoxColumn.DataPropertyName = "FKRole"
        Me.FKRoleDataGridViewTextBoxColumn.HeaderText = "FKRole"
        Me.FKRoleDataGridViewTextBoxColumn.Name = "FKRoleDataGridViewTextBoxColumn"
        Me.FKRoleDataGridViewTextBoxColumn.Width = 75
        '
        'MainMenuItemDataGridViewTextBoxColumn
        '
        Me.MainMenuItemDataGridViewTextBoxColumn.DataPropertyName = "MainMenuItem"
        Me.MainMenuItemDataGridViewTextBoxColumn.HeaderText = "MainMenuItem"
        Me.MainMenuItemDataGridViewTextBoxColumn.Name = "MainMenuItemDataGridViewTextBoxColumn"
        Me.MainMenuItemDataGridViewTextBoxColumn.Width = 140
        '
        'SubMenuItemDataGridViewTextBoxColumn
        '
        Me.SubMenuItemDataGridViewTextBoxColumn.DataPropertyName = "SubMenuItem"
        Me.SubMenuItemDataGridViewTextBoxColumn.HeaderText = "SubMenuItem"
        Me.SubMenuItemDataGridViewTextBoxColumn.Name = "SubMenuItemDataGridViewTextBoxColumn"
        Me.SubMenuItemDataGridViewTextBoxColumn.Width = 140
        '
        'SubSubMenuItemDataGridViewTextBoxColumn
        '
        Me.SubSubMenuItemDataGridViewTextBoxColumn.DataPropertyName = "SubSubMenuItem"
        Me.SubSubMenuItemDataGridViewTextBoxColumn.HeaderText = "SubSubMenuItem"
        Me.SubSubMenuItemDataGridViewTextBoxColumn.Name = "SubSubMenuItemDataGridViewTextBoxColumn"
        Me.SubSubMenuItemDataGridViewTextBoxColumn.Width = 140
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.Width = 140
        '
        'InvisibleDataGridViewCheckBoxColumn
        '
        Me.InvisibleDataGridViewCheckBoxColumn.DataPropertyName = "Invisible"
        Me.InvisibleDataGridViewCheckBoxColumn.HeaderText = "Invisible"
        Me.InvisibleDataGridViewCheckBoxColumn.Name = "InvisibleDataGridViewCheckBoxColumn"
        Me.InvisibleDataGridViewCheckBoxColumn.Width = 75
        '
        'DisabledDataGridViewCheckBoxColumn
        '
        Me.DisabledDataGridViewCheckBoxColumn.DataPropertyName = "Disabled"
        Me.DisabledDataGridViewCheckBoxColumn.HeaderText = "Disabled"
        Me.DisabledDataGridViewCheckBoxColumn.Name = "DisabledDataGridViewCheckBoxColumn"
        Me.DisabledDataGridViewCheckBoxColumn.Width = 75
        '
        'frmSecControls2Roles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(821, 486)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "frmSecControls2Roles"
        Me.Text = "Controls to roles link"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSecurity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlsToRolesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As RenvaTro.RowValidatingDataGridView
    Friend WithEvents DsSecurity As RenvaTro.dsSecurity
    Friend WithEvents ControlsToRolesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ControlsToRolesTableAdapter As RenvaTro.dsSecurityTableAdapters.ControlsToRolesTableAdapter
    Friend WithEvents FKRoleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainMenuItemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubMenuItemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubSubMenuItemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvisibleDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DisabledDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
