<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberSelectScheme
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
        Me.cbSchemeSelect = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.tb_FindMember = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.DsMember1 = New RenvaTro.dsMember()
        Me.TblSchemeTableTableAdapter1 = New RenvaTro.dsMemberTableAdapters.tblSchemeTableTableAdapter()
        Me.TblMemDetailsTableAdapter1 = New RenvaTro.dsMemberTableAdapters.tblMemDetailsTableAdapter()
        Me.TblMemSchemeTableAdapter1 = New RenvaTro.dsMemberTableAdapters.tblMemSchemeTableAdapter()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.DsMember1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbSchemeSelect
        '
        Me.cbSchemeSelect.FormattingEnabled = True
        Me.cbSchemeSelect.Location = New System.Drawing.Point(142, 39)
        Me.cbSchemeSelect.Margin = New System.Windows.Forms.Padding(2)
        Me.cbSchemeSelect.Name = "cbSchemeSelect"
        Me.cbSchemeSelect.Size = New System.Drawing.Size(420, 21)
        Me.cbSchemeSelect.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 41)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select the Scheme"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(338, 91)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 28)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "View Members"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(457, 91)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 28)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Cancel / Return"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(210, 91)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(116, 28)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Find Specific Member"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'tb_FindMember
        '
        Me.tb_FindMember.Location = New System.Drawing.Point(142, 63)
        Me.tb_FindMember.Margin = New System.Windows.Forms.Padding(2)
        Me.tb_FindMember.Name = "tb_FindMember"
        Me.tb_FindMember.Size = New System.Drawing.Size(116, 20)
        Me.tb_FindMember.TabIndex = 1
        Me.tb_FindMember.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 66)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Member No"
        Me.Label2.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(338, 124)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 28)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "Find Now"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'DsMember1
        '
        Me.DsMember1.DataSetName = "dsMember"
        Me.DsMember1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblSchemeTableTableAdapter1
        '
        Me.TblSchemeTableTableAdapter1.ClearBeforeFill = True
        '
        'TblMemDetailsTableAdapter1
        '
        Me.TblMemDetailsTableAdapter1.ClearBeforeFill = True
        '
        'TblMemSchemeTableAdapter1
        '
        Me.TblMemSchemeTableAdapter1.ClearBeforeFill = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Orchid
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(272, 66)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Label3"
        Me.Label3.Visible = False
        '
        'frmMemberSelectScheme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(957, 234)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tb_FindMember)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbSchemeSelect)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmMemberSelectScheme"
        Me.Text = "Select Scheme Form"
        CType(Me.DsMember1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbSchemeSelect As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents tb_FindMember As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DsMember1 As RenvaTro.dsMember
    Friend WithEvents TblSchemeTableTableAdapter1 As RenvaTro.dsMemberTableAdapters.tblSchemeTableTableAdapter
    Friend WithEvents TblMemDetailsTableAdapter1 As RenvaTro.dsMemberTableAdapters.tblMemDetailsTableAdapter
    Friend WithEvents TblMemSchemeTableAdapter1 As RenvaTro.dsMemberTableAdapters.tblMemSchemeTableAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
