<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFindHCP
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.LstLookupHCPTableAdapter1 = New RenvaTro.dsClaimsTableAdapters.lstLookupHCPTableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DsClaims = New RenvaTro.dsClaims()
        Me.LstLookupHCPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TSurnameDataGridViewTextBoxColumn = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        Me.TInitialsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TTitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NGrpPracNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NPracNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NPartnerNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NSAMDONoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FkValuesDiciplineDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstLookupHCPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(449, 274)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'LstLookupHCPTableAdapter1
        '
        Me.LstLookupHCPTableAdapter1.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.DarkKhaki
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TSurnameDataGridViewTextBoxColumn, Me.TInitialsDataGridViewTextBoxColumn, Me.TTitleDataGridViewTextBoxColumn, Me.IdDataGridViewTextBoxColumn, Me.NGrpPracNoDataGridViewTextBoxColumn, Me.NPracNoDataGridViewTextBoxColumn, Me.NPartnerNoDataGridViewTextBoxColumn, Me.NSAMDONoDataGridViewTextBoxColumn, Me.FkValuesDiciplineDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.LstLookupHCPBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(597, 265)
        Me.DataGridView1.TabIndex = 1
        '
        'DsClaims
        '
        Me.DsClaims.DataSetName = "dsClaims"
        Me.DsClaims.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LstLookupHCPBindingSource
        '
        Me.LstLookupHCPBindingSource.DataMember = "lstLookupHCP"
        Me.LstLookupHCPBindingSource.DataSource = Me.DsClaims
        '
        'TSurnameDataGridViewTextBoxColumn
        '
        Me.TSurnameDataGridViewTextBoxColumn.DataPropertyName = "tSurname"
        Me.TSurnameDataGridViewTextBoxColumn.HeaderText = "Surname"
        Me.TSurnameDataGridViewTextBoxColumn.Name = "TSurnameDataGridViewTextBoxColumn"
        Me.TSurnameDataGridViewTextBoxColumn.ReadOnly = True
        Me.TSurnameDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TSurnameDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TSurnameDataGridViewTextBoxColumn.Width = 200
        '
        'TInitialsDataGridViewTextBoxColumn
        '
        Me.TInitialsDataGridViewTextBoxColumn.DataPropertyName = "tInitials"
        Me.TInitialsDataGridViewTextBoxColumn.HeaderText = "Initials"
        Me.TInitialsDataGridViewTextBoxColumn.Name = "TInitialsDataGridViewTextBoxColumn"
        Me.TInitialsDataGridViewTextBoxColumn.ReadOnly = True
        Me.TInitialsDataGridViewTextBoxColumn.Width = 50
        '
        'TTitleDataGridViewTextBoxColumn
        '
        Me.TTitleDataGridViewTextBoxColumn.DataPropertyName = "tTitle"
        Me.TTitleDataGridViewTextBoxColumn.HeaderText = "Title"
        Me.TTitleDataGridViewTextBoxColumn.Name = "TTitleDataGridViewTextBoxColumn"
        Me.TTitleDataGridViewTextBoxColumn.ReadOnly = True
        Me.TTitleDataGridViewTextBoxColumn.Width = 50
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'NGrpPracNoDataGridViewTextBoxColumn
        '
        Me.NGrpPracNoDataGridViewTextBoxColumn.DataPropertyName = "nGrpPracNo"
        Me.NGrpPracNoDataGridViewTextBoxColumn.HeaderText = "Group Practice"
        Me.NGrpPracNoDataGridViewTextBoxColumn.Name = "NGrpPracNoDataGridViewTextBoxColumn"
        Me.NGrpPracNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NGrpPracNoDataGridViewTextBoxColumn.Width = 50
        '
        'NPracNoDataGridViewTextBoxColumn
        '
        Me.NPracNoDataGridViewTextBoxColumn.DataPropertyName = "nPracNo"
        Me.NPracNoDataGridViewTextBoxColumn.HeaderText = "Practice"
        Me.NPracNoDataGridViewTextBoxColumn.Name = "NPracNoDataGridViewTextBoxColumn"
        Me.NPracNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NPracNoDataGridViewTextBoxColumn.Width = 50
        '
        'NPartnerNoDataGridViewTextBoxColumn
        '
        Me.NPartnerNoDataGridViewTextBoxColumn.DataPropertyName = "nPartnerNo"
        Me.NPartnerNoDataGridViewTextBoxColumn.HeaderText = "Partner"
        Me.NPartnerNoDataGridViewTextBoxColumn.Name = "NPartnerNoDataGridViewTextBoxColumn"
        Me.NPartnerNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NPartnerNoDataGridViewTextBoxColumn.Width = 50
        '
        'NSAMDONoDataGridViewTextBoxColumn
        '
        Me.NSAMDONoDataGridViewTextBoxColumn.DataPropertyName = "nSAMDONo"
        Me.NSAMDONoDataGridViewTextBoxColumn.HeaderText = "SAMDO"
        Me.NSAMDONoDataGridViewTextBoxColumn.Name = "NSAMDONoDataGridViewTextBoxColumn"
        Me.NSAMDONoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NSAMDONoDataGridViewTextBoxColumn.Width = 50
        '
        'FkValuesDiciplineDataGridViewTextBoxColumn
        '
        Me.FkValuesDiciplineDataGridViewTextBoxColumn.DataPropertyName = "fk_Values_Dicipline"
        Me.FkValuesDiciplineDataGridViewTextBoxColumn.HeaderText = "Dicipline"
        Me.FkValuesDiciplineDataGridViewTextBoxColumn.Name = "FkValuesDiciplineDataGridViewTextBoxColumn"
        Me.FkValuesDiciplineDataGridViewTextBoxColumn.ReadOnly = True
        Me.FkValuesDiciplineDataGridViewTextBoxColumn.Width = 50
        '
        'frmFindHCP
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightYellow
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(607, 315)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFindHCP"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmFindHCP"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstLookupHCPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents LstLookupHCPTableAdapter1 As RenvaTro.dsClaimsTableAdapters.lstLookupHCPTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents LstLookupHCPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsClaims As RenvaTro.dsClaims
    Friend WithEvents TSurnameDataGridViewTextBoxColumn As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
    Friend WithEvents TInitialsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TTitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NGrpPracNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NPracNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NPartnerNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NSAMDONoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FkValuesDiciplineDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
