<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClinRuleValidation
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ProgBar_Age = New System.Windows.Forms.ProgressBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ProgBar_Res = New System.Windows.Forms.ProgressBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ProgBar_Restrict = New System.Windows.Forms.ProgressBar()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TblClaimDetailTableAdapter1 = New RenvaTro.dsClaimsTableAdapters.tblClaimDetailTableAdapter()
        Me.TmpClinRuleErrorTableAdapter1 = New RenvaTro.dsClaimsTableAdapters.tmpClinRuleErrorTableAdapter()
        Me.TblClaimErrTableAdapter1 = New RenvaTro.dsClaimsTableAdapters.tblClaimErrTableAdapter()
        Me.ProgBar_MustTooth = New System.Windows.Forms.ProgressBar()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ProgBar_Auth = New System.Windows.Forms.ProgressBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ProgBar_MustBeWith = New System.Windows.Forms.ProgressBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ProgBar_NotTogether = New System.Windows.Forms.ProgressBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ProgBar_Lab = New System.Windows.Forms.ProgressBar()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DsClinRules1 = New RenvaTro.dsClinRules()
        Me.TblValueList1TableAdapter1 = New RenvaTro.dsClinRulesTableAdapters.tblValueList1TableAdapter()
        Me.GetDepDOBTableAdapter1 = New RenvaTro.dsClinRulesTableAdapters.GetDepDOBTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cb_Scheme = New System.Windows.Forms.ComboBox()
        Me.LstDistinctGenClaimSchemeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClinRules1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.LstDistinctGenClaimSchemeTableAdapter1 = New RenvaTro.dsClinRulesTableAdapters.lstDistinctGenClaimSchemeTableAdapter()
        CType(Me.DsClinRules1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LstDistinctGenClaimSchemeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClinRules1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Aqua
        Me.Button1.Location = New System.Drawing.Point(1054, 554)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 45)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Run Validation"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Aqua
        Me.Button2.Location = New System.Drawing.Point(927, 554)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(87, 45)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ProgBar_Age
        '
        Me.ProgBar_Age.Location = New System.Drawing.Point(550, 55)
        Me.ProgBar_Age.Name = "ProgBar_Age"
        Me.ProgBar_Age.Size = New System.Drawing.Size(139, 15)
        Me.ProgBar_Age.TabIndex = 4
        Me.ProgBar_Age.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(809, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 17)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(161, 17)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Excello Batch Descriptor"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(379, 109)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 22)
        Me.TextBox1.TabIndex = 8
        Me.TextBox1.Text = "PerScheme"
        '
        'ProgBar_Res
        '
        Me.ProgBar_Res.Location = New System.Drawing.Point(550, 133)
        Me.ProgBar_Res.Name = "ProgBar_Res"
        Me.ProgBar_Res.Size = New System.Drawing.Size(139, 15)
        Me.ProgBar_Res.TabIndex = 9
        Me.ProgBar_Res.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(809, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 17)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Label5"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(151, 17)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Delete Previous Errors"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox1.Location = New System.Drawing.Point(379, 135)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(58, 24)
        Me.ComboBox1.TabIndex = 12
        Me.ComboBox1.Text = "No"
        '
        'ProgBar_Restrict
        '
        Me.ProgBar_Restrict.Location = New System.Drawing.Point(550, 107)
        Me.ProgBar_Restrict.Name = "ProgBar_Restrict"
        Me.ProgBar_Restrict.Size = New System.Drawing.Size(139, 15)
        Me.ProgBar_Restrict.TabIndex = 13
        Me.ProgBar_Restrict.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(809, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 17)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Label7"
        Me.Label7.Visible = False
        '
        'TblClaimDetailTableAdapter1
        '
        Me.TblClaimDetailTableAdapter1.ClearBeforeFill = True
        '
        'TmpClinRuleErrorTableAdapter1
        '
        Me.TmpClinRuleErrorTableAdapter1.ClearBeforeFill = True
        '
        'TblClaimErrTableAdapter1
        '
        Me.TblClaimErrTableAdapter1.ClearBeforeFill = True
        '
        'ProgBar_MustTooth
        '
        Me.ProgBar_MustTooth.Location = New System.Drawing.Point(550, 81)
        Me.ProgBar_MustTooth.Name = "ProgBar_MustTooth"
        Me.ProgBar_MustTooth.Size = New System.Drawing.Size(139, 15)
        Me.ProgBar_MustTooth.TabIndex = 15
        Me.ProgBar_MustTooth.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(809, 79)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 17)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Label8"
        Me.Label8.Visible = False
        '
        'ProgBar_Auth
        '
        Me.ProgBar_Auth.Location = New System.Drawing.Point(550, 237)
        Me.ProgBar_Auth.Name = "ProgBar_Auth"
        Me.ProgBar_Auth.Size = New System.Drawing.Size(139, 15)
        Me.ProgBar_Auth.TabIndex = 17
        Me.ProgBar_Auth.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(809, 235)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 17)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Label9"
        Me.Label9.Visible = False
        '
        'ProgBar_MustBeWith
        '
        Me.ProgBar_MustBeWith.Location = New System.Drawing.Point(550, 159)
        Me.ProgBar_MustBeWith.Name = "ProgBar_MustBeWith"
        Me.ProgBar_MustBeWith.Size = New System.Drawing.Size(139, 15)
        Me.ProgBar_MustBeWith.TabIndex = 19
        Me.ProgBar_MustBeWith.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(809, 157)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 17)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Label10"
        Me.Label10.Visible = False
        '
        'ProgBar_NotTogether
        '
        Me.ProgBar_NotTogether.Location = New System.Drawing.Point(550, 185)
        Me.ProgBar_NotTogether.Name = "ProgBar_NotTogether"
        Me.ProgBar_NotTogether.Size = New System.Drawing.Size(139, 15)
        Me.ProgBar_NotTogether.TabIndex = 22
        Me.ProgBar_NotTogether.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(809, 183)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 17)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Label12"
        Me.Label12.Visible = False
        '
        'ProgBar_Lab
        '
        Me.ProgBar_Lab.Location = New System.Drawing.Point(550, 211)
        Me.ProgBar_Lab.Name = "ProgBar_Lab"
        Me.ProgBar_Lab.Size = New System.Drawing.Size(139, 15)
        Me.ProgBar_Lab.TabIndex = 24
        Me.ProgBar_Lab.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(809, 209)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 17)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Label13"
        Me.Label13.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.LightGray
        Me.TextBox2.Location = New System.Drawing.Point(379, 161)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(255, 22)
        Me.TextBox2.TabIndex = 26
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(17, 164)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(222, 17)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Re Validate for Specific Code only"
        '
        'DsClinRules1
        '
        Me.DsClinRules1.DataSetName = "dsClinRules"
        Me.DsClinRules1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblValueList1TableAdapter1
        '
        Me.TblValueList1TableAdapter1.ClearBeforeFill = True
        '
        'GetDepDOBTableAdapter1
        '
        Me.GetDepDOBTableAdapter1.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.cb_Scheme)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1120, 220)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Validation Parameters"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(587, 86)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(59, 17)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "-> To ->"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(652, 83)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 22)
        Me.DateTimePicker2.TabIndex = 32
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(379, 83)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 22)
        Me.DateTimePicker1.TabIndex = 31
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(17, 86)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 17)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Select Dates"
        '
        'cb_Scheme
        '
        Me.cb_Scheme.DataSource = Me.LstDistinctGenClaimSchemeBindingSource
        Me.cb_Scheme.DisplayMember = "tSchemeName"
        Me.cb_Scheme.FormattingEnabled = True
        Me.cb_Scheme.Location = New System.Drawing.Point(379, 57)
        Me.cb_Scheme.Name = "cb_Scheme"
        Me.cb_Scheme.Size = New System.Drawing.Size(202, 24)
        Me.cb_Scheme.TabIndex = 29
        Me.cb_Scheme.ValueMember = "FK_SchemeID"
        '
        'LstDistinctGenClaimSchemeBindingSource
        '
        Me.LstDistinctGenClaimSchemeBindingSource.DataMember = "lstDistinctGenClaimScheme"
        Me.LstDistinctGenClaimSchemeBindingSource.DataSource = Me.DsClinRules1
        '
        'DsClinRules1BindingSource
        '
        Me.DsClinRules1BindingSource.DataSource = Me.DsClinRules1
        Me.DsClinRules1BindingSource.Position = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(17, 60)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(102, 17)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Select Scheme"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckedListBox1)
        Me.GroupBox2.Controls.Add(Me.ProgBar_Age)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.ProgBar_MustTooth)
        Me.GroupBox2.Controls.Add(Me.ProgBar_Auth)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.ProgBar_Lab)
        Me.GroupBox2.Controls.Add(Me.ProgBar_Restrict)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.ProgBar_Res)
        Me.GroupBox2.Controls.Add(Me.ProgBar_NotTogether)
        Me.GroupBox2.Controls.Add(Me.ProgBar_MustBeWith)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 267)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1120, 281)
        Me.GroupBox2.TabIndex = 29
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Clinical Rule Selection"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.BackColor = System.Drawing.Color.Azure
        Me.CheckedListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CheckedListBox1.CheckOnClick = True
        Me.CheckedListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.CheckedListBox1.Items.AddRange(New Object() {"All", "Age & Authority Validations", "Tooth Number requirement", "Quantity Restriction validations", "Check for valid tooth for procedure", "Tariff Must be With another Tariff Validation", "Tariff Not Together Validations", "Laboratory code validations", "Check for authority codes"})
        Me.CheckedListBox1.Location = New System.Drawing.Point(6, 31)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(457, 250)
        Me.CheckedListBox1.TabIndex = 3
        '
        'LstDistinctGenClaimSchemeTableAdapter1
        '
        Me.LstDistinctGenClaimSchemeTableAdapter1.ClearBeforeFill = True
        '
        'frmClinRuleValidation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1153, 611)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "frmClinRuleValidation"
        Me.Text = "Run Clinical Rule Validation"
        CType(Me.DsClinRules1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LstDistinctGenClaimSchemeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClinRules1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ProgBar_Age As System.Windows.Forms.ProgressBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ProgBar_Res As System.Windows.Forms.ProgressBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TblClaimDetailTableAdapter1 As RenvaTro.dsClaimsTableAdapters.tblClaimDetailTableAdapter
    Friend WithEvents ProgBar_Restrict As System.Windows.Forms.ProgressBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DsClinRules1 As RenvaTro.dsClinRules
    Friend WithEvents TmpClinRuleErrorTableAdapter1 As RenvaTro.dsClaimsTableAdapters.tmpClinRuleErrorTableAdapter
    Friend WithEvents TblClaimErrTableAdapter1 As RenvaTro.dsClaimsTableAdapters.tblClaimErrTableAdapter
    Friend WithEvents TblValueList1TableAdapter1 As RenvaTro.dsClinRulesTableAdapters.tblValueList1TableAdapter
    Friend WithEvents ProgBar_MustTooth As System.Windows.Forms.ProgressBar
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ProgBar_Auth As System.Windows.Forms.ProgressBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ProgBar_MustBeWith As System.Windows.Forms.ProgressBar
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ProgBar_NotTogether As System.Windows.Forms.ProgressBar
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ProgBar_Lab As System.Windows.Forms.ProgressBar
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GetDepDOBTableAdapter1 As RenvaTro.dsClinRulesTableAdapters.GetDepDOBTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cb_Scheme As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LstDistinctGenClaimSchemeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsClinRules1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LstDistinctGenClaimSchemeTableAdapter1 As RenvaTro.dsClinRulesTableAdapters.lstDistinctGenClaimSchemeTableAdapter
End Class
