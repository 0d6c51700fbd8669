<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFindMember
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.TblMemSchemeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMemberBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMember = New RenvaTro.dsMember
        Me.TblMemSchemeTableAdapter = New RenvaTro.dsMemberTableAdapters.tblMemSchemeTableAdapter
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FKSchemeIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TMemNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TMMSurnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TMMNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TMMTitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TMMInitialsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblMemSchemeBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.TblMemSchemeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMemberBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMemSchemeBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(377, 436)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(195, 36)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(4, 4)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(89, 28)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(101, 4)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(89, 28)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'TblMemSchemeBindingSource
        '
        Me.TblMemSchemeBindingSource.DataMember = "tblMemScheme"
        Me.TblMemSchemeBindingSource.DataSource = Me.DsMemberBindingSource
        '
        'DsMemberBindingSource
        '
        Me.DsMemberBindingSource.DataSource = Me.DsMember
        Me.DsMemberBindingSource.Position = 0
        '
        'DsMember
        '
        Me.DsMember.DataSetName = "dsMember"
        Me.DsMember.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblMemSchemeTableAdapter
        '
        Me.TblMemSchemeTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.DarkKhaki
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.FKSchemeIDDataGridViewTextBoxColumn, Me.TMemNumberDataGridViewTextBoxColumn, Me.TMMSurnameDataGridViewTextBoxColumn, Me.TMMNameDataGridViewTextBoxColumn, Me.TMMTitleDataGridViewTextBoxColumn, Me.TMMInitialsDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.TblMemSchemeBindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(4, 5)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(644, 410)
        Me.DataGridView1.TabIndex = 1
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'FKSchemeIDDataGridViewTextBoxColumn
        '
        Me.FKSchemeIDDataGridViewTextBoxColumn.DataPropertyName = "FK_SchemeID"
        Me.FKSchemeIDDataGridViewTextBoxColumn.HeaderText = "FK_SchemeID"
        Me.FKSchemeIDDataGridViewTextBoxColumn.Name = "FKSchemeIDDataGridViewTextBoxColumn"
        Me.FKSchemeIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.FKSchemeIDDataGridViewTextBoxColumn.Visible = False
        '
        'TMemNumberDataGridViewTextBoxColumn
        '
        Me.TMemNumberDataGridViewTextBoxColumn.DataPropertyName = "tMemNumber"
        Me.TMemNumberDataGridViewTextBoxColumn.HeaderText = "Member No."
        Me.TMemNumberDataGridViewTextBoxColumn.Name = "TMemNumberDataGridViewTextBoxColumn"
        Me.TMemNumberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TMMSurnameDataGridViewTextBoxColumn
        '
        Me.TMMSurnameDataGridViewTextBoxColumn.DataPropertyName = "tMM_Surname"
        Me.TMMSurnameDataGridViewTextBoxColumn.HeaderText = "Surname"
        Me.TMMSurnameDataGridViewTextBoxColumn.Name = "TMMSurnameDataGridViewTextBoxColumn"
        Me.TMMSurnameDataGridViewTextBoxColumn.ReadOnly = True
        Me.TMMSurnameDataGridViewTextBoxColumn.Width = 200
        '
        'TMMNameDataGridViewTextBoxColumn
        '
        Me.TMMNameDataGridViewTextBoxColumn.DataPropertyName = "tMM_Name"
        Me.TMMNameDataGridViewTextBoxColumn.HeaderText = "Names"
        Me.TMMNameDataGridViewTextBoxColumn.Name = "TMMNameDataGridViewTextBoxColumn"
        Me.TMMNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.TMMNameDataGridViewTextBoxColumn.Width = 200
        '
        'TMMTitleDataGridViewTextBoxColumn
        '
        Me.TMMTitleDataGridViewTextBoxColumn.DataPropertyName = "tMM_Title"
        Me.TMMTitleDataGridViewTextBoxColumn.HeaderText = "Title"
        Me.TMMTitleDataGridViewTextBoxColumn.Name = "TMMTitleDataGridViewTextBoxColumn"
        Me.TMMTitleDataGridViewTextBoxColumn.ReadOnly = True
        Me.TMMTitleDataGridViewTextBoxColumn.Width = 50
        '
        'TMMInitialsDataGridViewTextBoxColumn
        '
        Me.TMMInitialsDataGridViewTextBoxColumn.DataPropertyName = "tMM_Initials"
        Me.TMMInitialsDataGridViewTextBoxColumn.HeaderText = "Initials"
        Me.TMMInitialsDataGridViewTextBoxColumn.Name = "TMMInitialsDataGridViewTextBoxColumn"
        Me.TMMInitialsDataGridViewTextBoxColumn.ReadOnly = True
        Me.TMMInitialsDataGridViewTextBoxColumn.Width = 50
        '
        'TblMemSchemeBindingSource1
        '
        Me.TblMemSchemeBindingSource1.DataMember = "tblMemScheme"
        Me.TblMemSchemeBindingSource1.DataSource = Me.DsMember
        '
        'frmFindMember
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightYellow
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(655, 487)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFindMember"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Member Select"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.TblMemSchemeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMemberBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMemSchemeBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents DsMember As RenvaTro.dsMember
    Friend WithEvents DsMemberBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMemSchemeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMemSchemeTableAdapter As RenvaTro.dsMemberTableAdapters.tblMemSchemeTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FKSchemeIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TMemNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TMMSurnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TMMNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TMMTitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TMMInitialsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblMemSchemeBindingSource1 As System.Windows.Forms.BindingSource

End Class
