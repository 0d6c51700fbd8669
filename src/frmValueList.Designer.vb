<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmValueList
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.btnFind = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.colDescriptor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDes1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDes2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblValueListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsValueLists = New RenvaTro.dsValueLists
        Me.TblValueListTableAdapter1 = New RenvaTro.dsValueListsTableAdapters.tblValueListTableAdapter
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblValueListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsValueLists, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Value list"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(80, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(180, 21)
        Me.ComboBox1.TabIndex = 0
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(280, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Code"
        Me.TextBox1.Location = New System.Drawing.Point(320, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 1
        Me.btnFind.Location = New System.Drawing.Point(430, 10)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.TabIndex = 2
        Me.btnFind.Text = "Find"
        Me.btnAdd.Location = New System.Drawing.Point(632, 10)
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "Add"
        Me.btnSave.Location = New System.Drawing.Point(713, 10)
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        Me.TblValueListBindingSource.DataMember = "tblValueList"
        Me.TblValueListBindingSource.DataSource = Me.DsValueLists
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colDescriptor, Me.colDes1, Me.colDes2, Me.colValue})
        Me.DataGridView1.DataSource = Me.TblValueListBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 42)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(776, 446)
        Me.DataGridView1.TabIndex = 5
        Me.colDescriptor.DataPropertyName = "tDescriptor"
        Me.colDescriptor.HeaderText = "Value list"
        Me.colDescriptor.Name = "colDescriptor"
        Me.colDescriptor.Visible = False
        Me.colDes1.DataPropertyName = "tDes1"
        Me.colDes1.HeaderText = "Code"
        Me.colDes1.Name = "colDes1"
        Me.colDes2.DataPropertyName = "tDes2"
        Me.colDes2.HeaderText = "Second code"
        Me.colDes2.Name = "colDes2"
        Me.colValue.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colValue.DataPropertyName = "tValue"
        Me.colValue.HeaderText = "Value"
        Me.colValue.Name = "colValue"
        Me.DsValueLists.DataSetName = "dsValueLists"
        Me.TblValueListTableAdapter1.ClearBeforeFill = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmValueList"
        Me.Text = "Manage Value Lists"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblValueListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsValueLists, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents colDescriptor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDes1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDes2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblValueListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsValueLists As RenvaTro.dsValueLists
    Friend WithEvents TblValueListTableAdapter1 As RenvaTro.dsValueListsTableAdapters.tblValueListTableAdapter
End Class
