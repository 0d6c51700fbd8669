<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDashboard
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.ViewLastBackupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDashBoardBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDashBoard = New RenvaTro.dsDashBoard()
        Me.ViewLastBackupTableAdapter = New RenvaTro.dsDashBoardTableAdapters.ViewLastBackupTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataBaseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BackupDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DayssincelastBackupDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserControl11 = New ctrlTrafficLight.ctrlTrafficLight()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btn_Export = New DevExpress.XtraEditors.SimpleButton()
        Me.Button1 = New DevExpress.XtraEditors.SimpleButton()
        Me.DsDashBoardBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LstMemberNumbersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LstMemberNumbersTableAdapter = New RenvaTro.dsDashBoardTableAdapters.lstMemberNumbersTableAdapter()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.colType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LstMemberNumbersBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LstMemberNumbersBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.LstMemberNumbersBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ViewLastBackupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDashBoardBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDashBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DsDashBoardBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstMemberNumbersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstMemberNumbersBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstMemberNumbersBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstMemberNumbersBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ViewLastBackupBindingSource
        '
        Me.ViewLastBackupBindingSource.DataMember = "ViewLastBackup"
        Me.ViewLastBackupBindingSource.DataSource = Me.DsDashBoard
        '
        'DsDashBoardBindingSource
        '
        Me.DsDashBoardBindingSource.DataSource = Me.DsDashBoard
        Me.DsDashBoardBindingSource.Position = 0
        '
        'DsDashBoard
        '
        Me.DsDashBoard.DataSetName = "dsDashBoard"
        Me.DsDashBoard.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ViewLastBackupTableAdapter
        '
        Me.ViewLastBackupTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Honeydew
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Controls.Add(Me.UserControl11)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(484, 168)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Database Backup Status"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Honeydew
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataBaseDataGridViewTextBoxColumn, Me.BackupDateDataGridViewTextBoxColumn, Me.DayssincelastBackupDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ViewLastBackupBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(100, 19)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(378, 130)
        Me.DataGridView1.TabIndex = 2
        '
        'DataBaseDataGridViewTextBoxColumn
        '
        Me.DataBaseDataGridViewTextBoxColumn.DataPropertyName = "DataBase"
        Me.DataBaseDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.DataBaseDataGridViewTextBoxColumn.Name = "DataBaseDataGridViewTextBoxColumn"
        Me.DataBaseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BackupDateDataGridViewTextBoxColumn
        '
        Me.BackupDateDataGridViewTextBoxColumn.DataPropertyName = "Backup_Date"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Format = "f"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.BackupDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.BackupDateDataGridViewTextBoxColumn.FillWeight = 120.0!
        Me.BackupDateDataGridViewTextBoxColumn.HeaderText = "Last Backup Date"
        Me.BackupDateDataGridViewTextBoxColumn.Name = "BackupDateDataGridViewTextBoxColumn"
        Me.BackupDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DayssincelastBackupDataGridViewTextBoxColumn
        '
        Me.DayssincelastBackupDataGridViewTextBoxColumn.DataPropertyName = "Days_since_last_Backup"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DayssincelastBackupDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.DayssincelastBackupDataGridViewTextBoxColumn.HeaderText = "Backup age (days)"
        Me.DayssincelastBackupDataGridViewTextBoxColumn.Name = "DayssincelastBackupDataGridViewTextBoxColumn"
        Me.DayssincelastBackupDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UserControl11
        '
        Me.UserControl11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UserControl11.AutoSize = True
        Me.UserControl11.BackColor = System.Drawing.Color.Black
        Me.UserControl11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserControl11.Location = New System.Drawing.Point(29, 19)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(65, 130)
        Me.UserControl11.SwitchLight = Nothing
        Me.UserControl11.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Honeydew
        Me.GroupBox2.Controls.Add(Me.Chart1)
        Me.GroupBox2.Controls.Add(Me.btn_Export)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 216)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(740, 323)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Current Member Numbers"
        '
        'btn_Export
        '
        Me.btn_Export.Location = New System.Drawing.Point(56, 19)
        Me.btn_Export.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.btn_Export.Name = "btn_Export"
        Me.btn_Export.Size = New System.Drawing.Size(43, 23)
        Me.btn_Export.TabIndex = 2
        Me.btn_Export.Text = "Export"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(7, 20)
        Me.Button1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(43, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "View"
        '
        'DsDashBoardBindingSource1
        '
        Me.DsDashBoardBindingSource1.DataSource = Me.DsDashBoard
        Me.DsDashBoardBindingSource1.Position = 0
        '
        'LstMemberNumbersBindingSource
        '
        Me.LstMemberNumbersBindingSource.DataMember = "lstMemberNumbers"
        Me.LstMemberNumbersBindingSource.DataSource = Me.DsDashBoardBindingSource1
        '
        'LstMemberNumbersTableAdapter
        '
        Me.LstMemberNumbersTableAdapter.ClearBeforeFill = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.Honeydew
        Me.GroupBox3.Controls.Add(Me.RichTextBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(502, 42)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(535, 168)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "What's new"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.Location = New System.Drawing.Point(7, 20)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(523, 129)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Honeydew
        Me.GroupBox4.Controls.Add(Me.DataGridView2)
        Me.GroupBox4.Location = New System.Drawing.Point(758, 226)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(274, 313)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "EDI sytem health"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.Honeydew
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colType, Me.colDate})
        Me.DataGridView2.Location = New System.Drawing.Point(6, 19)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(260, 286)
        Me.DataGridView2.TabIndex = 0
        '
        'colType
        '
        Me.colType.HeaderText = "EDI type"
        Me.colType.Name = "colType"
        '
        'colDate
        '
        Me.colDate.HeaderText = "Last Date"
        Me.colDate.Name = "colDate"
        '
        'LstMemberNumbersBindingSource1
        '
        Me.LstMemberNumbersBindingSource1.DataMember = "lstMemberNumbers"
        Me.LstMemberNumbersBindingSource1.DataSource = Me.DsDashBoardBindingSource1
        '
        'LstMemberNumbersBindingSource2
        '
        Me.LstMemberNumbersBindingSource2.DataMember = "lstMemberNumbers"
        Me.LstMemberNumbersBindingSource2.DataSource = Me.DsDashBoardBindingSource1
        '
        'Chart1
        '
        ChartArea2.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.LabelStyle.Angle = 90
        ChartArea2.AxisX.LabelStyle.TruncatedLabels = True
        ChartArea2.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea2)
        Me.Chart1.DataSource = Me.LstMemberNumbersBindingSource3
        Legend2.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend2)
        Me.Chart1.Location = New System.Drawing.Point(13, 49)
        Me.Chart1.Name = "Chart1"
        Series2.ChartArea = "ChartArea1"
        Series2.Legend = "Legend1"
        Series2.Name = "Contracts"
        Series2.XValueMember = "tOtionName"
        Series2.YValueMembers = "NoOfContract"
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Size = New System.Drawing.Size(727, 268)
        Me.Chart1.TabIndex = 3
        Me.Chart1.Text = "Chart1"
        '
        'LstMemberNumbersBindingSource3
        '
        Me.LstMemberNumbersBindingSource3.DataMember = "lstMemberNumbers"
        Me.LstMemberNumbersBindingSource3.DataSource = Me.DsDashBoard
        '
        'frmDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1036, 543)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.HelpButton = True
        Me.Name = "frmDashboard"
        Me.Text = "frmDashboard"
        CType(Me.ViewLastBackupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDashBoardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDashBoard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DsDashBoardBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstMemberNumbersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstMemberNumbersBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstMemberNumbersBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstMemberNumbersBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsDashBoardBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsDashBoard As RenvaTro.dsDashBoard
    Friend WithEvents ViewLastBackupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ViewLastBackupTableAdapter As RenvaTro.dsDashBoardTableAdapters.ViewLastBackupTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents UserControl11 As ctrlTrafficLight.ctrlTrafficLight
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DsDashBoardBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents LstMemberNumbersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LstMemberNumbersTableAdapter As RenvaTro.dsDashBoardTableAdapters.lstMemberNumbersTableAdapter
    Friend WithEvents DataBaseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BackupDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DayssincelastBackupDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents colType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_Export As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LstMemberNumbersBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents LstMemberNumbersBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents LstMemberNumbersBindingSource3 As System.Windows.Forms.BindingSource
End Class
