<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFind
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
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Select_Button = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TblClaimHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClaims = New RenvaTro.dsClaims()
        Me.TblClaimHeaderTableAdapter = New RenvaTro.dsClaimsTableAdapters.tblClaimHeaderTableAdapter()
        Me.LstClaimHeaderDtlsTableAdapter1 = New RenvaTro.dsClaimsTableAdapters.lstClaimHeaderDtlsTableAdapter()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdDataGridViewTextBoxColumn = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        Me.TPracticeNoDataGridViewTextBoxColumn = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        Me.TMemberNoDataGridViewTextBoxColumn = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        Me.TRefNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTotAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tSchemeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tOtionName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblClaimHeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Select_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(667, 339)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(194, 36)
        Me.TableLayoutPanel1.TabIndex = 0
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
        'Select_Button
        '
        Me.Select_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Select_Button.Location = New System.Drawing.Point(4, 4)
        Me.Select_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.Select_Button.Name = "Select_Button"
        Me.Select_Button.Size = New System.Drawing.Size(89, 28)
        Me.Select_Button.TabIndex = 0
        Me.Select_Button.Text = "Select"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.DarkKhaki
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.TPracticeNoDataGridViewTextBoxColumn, Me.TMemberNoDataGridViewTextBoxColumn, Me.TRefNoDataGridViewTextBoxColumn, Me.NTotAmtDataGridViewTextBoxColumn, Me.tSchemeName, Me.tOtionName})
        Me.DataGridView1.DataSource = Me.TblClaimHeaderBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(111, 52)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(745, 278)
        Me.DataGridView1.TabIndex = 1
        '
        'TblClaimHeaderBindingSource
        '
        Me.TblClaimHeaderBindingSource.DataMember = "lstClaimHeaderDtls"
        Me.TblClaimHeaderBindingSource.DataSource = Me.DsClaims
        '
        'DsClaims
        '
        Me.DsClaims.DataSetName = "dsClaims"
        Me.DsClaims.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblClaimHeaderTableAdapter
        '
        Me.TblClaimHeaderTableAdapter.ClearBeforeFill = True
        '
        'LstClaimHeaderDtlsTableAdapter1
        '
        Me.LstClaimHeaderDtlsTableAdapter1.ClearBeforeFill = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "lstClaimHeaderDtls"
        Me.BindingSource1.DataSource = Me.DsClaims
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Claim No"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IdDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TPracticeNoDataGridViewTextBoxColumn
        '
        Me.TPracticeNoDataGridViewTextBoxColumn.DataPropertyName = "tPracticeNo"
        Me.TPracticeNoDataGridViewTextBoxColumn.HeaderText = "Practice No"
        Me.TPracticeNoDataGridViewTextBoxColumn.Name = "TPracticeNoDataGridViewTextBoxColumn"
        Me.TPracticeNoDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TPracticeNoDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TMemberNoDataGridViewTextBoxColumn
        '
        Me.TMemberNoDataGridViewTextBoxColumn.DataPropertyName = "tMemberNo"
        Me.TMemberNoDataGridViewTextBoxColumn.HeaderText = "Member No"
        Me.TMemberNoDataGridViewTextBoxColumn.Name = "TMemberNoDataGridViewTextBoxColumn"
        Me.TMemberNoDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TMemberNoDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TRefNoDataGridViewTextBoxColumn
        '
        Me.TRefNoDataGridViewTextBoxColumn.DataPropertyName = "tRefNo"
        Me.TRefNoDataGridViewTextBoxColumn.HeaderText = "Ref No"
        Me.TRefNoDataGridViewTextBoxColumn.Name = "TRefNoDataGridViewTextBoxColumn"
        '
        'NTotAmtDataGridViewTextBoxColumn
        '
        Me.NTotAmtDataGridViewTextBoxColumn.DataPropertyName = "nTotAmt"
        Me.NTotAmtDataGridViewTextBoxColumn.HeaderText = "Tot Amt"
        Me.NTotAmtDataGridViewTextBoxColumn.Name = "NTotAmtDataGridViewTextBoxColumn"
        '
        'tSchemeName
        '
        Me.tSchemeName.DataPropertyName = "tSchemeName"
        Me.tSchemeName.HeaderText = "Scheme"
        Me.tSchemeName.Name = "tSchemeName"
        '
        'tOtionName
        '
        Me.tOtionName.DataPropertyName = "tOtionName"
        Me.tOtionName.HeaderText = "Option"
        Me.tOtionName.Name = "tOtionName"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label1.Location = New System.Drawing.Point(-1, 354)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Label1"
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.Location = New System.Drawing.Point(574, 343)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 28)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "View All"
        '
        'frmFind
        '
        Me.AcceptButton = Me.Select_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightYellow
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(966, 388)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFind"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Claim Selector"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblClaimHeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DsClaims As RenvaTro.dsClaims
    Friend WithEvents TblClaimHeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblClaimHeaderTableAdapter As RenvaTro.dsClaimsTableAdapters.tblClaimHeaderTableAdapter
    Friend WithEvents Select_Button As System.Windows.Forms.Button
    Friend WithEvents LstClaimHeaderDtlsTableAdapter1 As RenvaTro.dsClaimsTableAdapters.lstClaimHeaderDtlsTableAdapter
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents IdDataGridViewTextBoxColumn As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
    Friend WithEvents TPracticeNoDataGridViewTextBoxColumn As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
    Friend WithEvents TMemberNoDataGridViewTextBoxColumn As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
    Friend WithEvents TRefNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NTotAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tSchemeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tOtionName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
