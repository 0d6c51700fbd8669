<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSecRoles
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
        Me.DataGridView1 = New RenvaTro.RowValidatingDataGridView
        Me.RolesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSecurity = New RenvaTro.dsSecurity
        Me.RolesTableAdapter1 = New RenvaTro.dsSecurityTableAdapters.RolesTableAdapter
        Me.RoleIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RoleNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RoleSeedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RolesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSecurity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RoleIDDataGridViewTextBoxColumn, Me.id, Me.RoleNameDataGridViewTextBoxColumn, Me.RoleSeedDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.RolesBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(443, 262)
        Me.DataGridView1.TabIndex = 0
        '
        'RolesBindingSource
        '
        Me.RolesBindingSource.DataMember = "Roles"
        Me.RolesBindingSource.DataSource = Me.DsSecurity
        '
        'DsSecurity
        '
        Me.DsSecurity.DataSetName = "dsSecurity"
        Me.DsSecurity.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RolesTableAdapter1
        '
        Me.RolesTableAdapter1.ClearBeforeFill = True
        '
        'RoleIDDataGridViewTextBoxColumn
        '
        Me.RoleIDDataGridViewTextBoxColumn.DataPropertyName = "RoleID"
        Me.RoleIDDataGridViewTextBoxColumn.FillWeight = 20.0!
        Me.RoleIDDataGridViewTextBoxColumn.HeaderText = "RoleID"
        Me.RoleIDDataGridViewTextBoxColumn.Name = "RoleIDDataGridViewTextBoxColumn"
        '
        'id
        '
        Me.id.DataPropertyName = "id"
        Me.id.HeaderText = "id"
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        Me.id.Visible = False
        '
        'RoleNameDataGridViewTextBoxColumn
        '
        Me.RoleNameDataGridViewTextBoxColumn.DataPropertyName = "RoleName"
        Me.RoleNameDataGridViewTextBoxColumn.HeaderText = "RoleName"
        Me.RoleNameDataGridViewTextBoxColumn.Name = "RoleNameDataGridViewTextBoxColumn"
        Me.RoleNameDataGridViewTextBoxColumn.Width = 200
        '
        'RoleSeedDataGridViewTextBoxColumn
        '
        Me.RoleSeedDataGridViewTextBoxColumn.DataPropertyName = "RoleSeed"
        Me.RoleSeedDataGridViewTextBoxColumn.HeaderText = "RoleSeed"
        Me.RoleSeedDataGridViewTextBoxColumn.Name = "RoleSeedDataGridViewTextBoxColumn"
        '
        'frmSecRoles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(443, 262)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "frmSecRoles"
        Me.Text = "Security Roles"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RolesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSecurity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RolesTableAdapter1 As RenvaTro.dsSecurityTableAdapters.RolesTableAdapter
    Friend WithEvents DataGridView1 As RenvaTro.RowValidatingDataGridView
    Friend WithEvents RolesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsSecurity As RenvaTro.dsSecurity
    Friend WithEvents RoleIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RoleNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RoleSeedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
