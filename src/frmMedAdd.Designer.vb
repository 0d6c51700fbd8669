<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMedAdd
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "ID"
        Me.TextBox1.Location = New System.Drawing.Point(130, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(150, 20)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.ReadOnly = True
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "NAPPI code"
        Me.TextBox2.Location = New System.Drawing.Point(130, 38)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(150, 20)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.MaxLength = 9
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Name"
        Me.TextBox3.Location = New System.Drawing.Point(130, 64)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(150, 20)
        Me.TextBox3.TabIndex = 2
        Me.TextBox3.MaxLength = 50
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Strength"
        Me.TextBox4.Location = New System.Drawing.Point(130, 90)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(150, 20)
        Me.TextBox4.TabIndex = 3
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Unit"
        Me.TextBox5.Location = New System.Drawing.Point(130, 116)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(150, 20)
        Me.TextBox5.TabIndex = 4
        Me.TextBox5.MaxLength = 10
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Quantity"
        Me.TextBox6.Location = New System.Drawing.Point(130, 142)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(150, 20)
        Me.TextBox6.TabIndex = 5
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Size"
        Me.TextBox7.Location = New System.Drawing.Point(130, 168)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(150, 20)
        Me.TextBox7.TabIndex = 6
        Me.TextBox7.MaxLength = 10
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 197)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Dosage"
        Me.TextBox8.Location = New System.Drawing.Point(130, 194)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(150, 20)
        Me.TextBox8.TabIndex = 7
        Me.TextBox8.MaxLength = 10
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 223)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Schedule"
        Me.TextBox9.Location = New System.Drawing.Point(130, 220)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(150, 20)
        Me.TextBox9.TabIndex = 8
        Me.TextBox9.MaxLength = 1
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 249)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Date from"
        Me.DateTimePicker1.Location = New System.Drawing.Point(130, 246)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker1.TabIndex = 9
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 275)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Date to"
        Me.DateTimePicker2.Location = New System.Drawing.Point(130, 272)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker2.TabIndex = 10
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 301)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Price date from"
        Me.DateTimePicker3.Location = New System.Drawing.Point(130, 298)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker3.TabIndex = 11
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 327)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Price date to"
        Me.DateTimePicker4.Location = New System.Drawing.Point(130, 324)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker4.TabIndex = 12
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(300, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Charge"
        Me.TextBox10.Location = New System.Drawing.Point(430, 12)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(150, 20)
        Me.TextBox10.TabIndex = 13
        Me.TextBox10.MaxLength = 3
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(300, 41)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Dispensing charge"
        Me.TextBox11.Location = New System.Drawing.Point(430, 38)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(150, 20)
        Me.TextBox11.TabIndex = 14
        Me.TextBox11.MaxLength = 3
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(300, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Ward charge"
        Me.TextBox12.Location = New System.Drawing.Point(430, 64)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(150, 20)
        Me.TextBox12.TabIndex = 15
        Me.TextBox12.MaxLength = 3
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(300, 93)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Theatre charge"
        Me.TextBox13.Location = New System.Drawing.Point(430, 90)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(150, 20)
        Me.TextBox13.TabIndex = 16
        Me.TextBox13.MaxLength = 3
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(300, 119)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Exclusion"
        Me.TextBox14.Location = New System.Drawing.Point(430, 116)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(150, 20)
        Me.TextBox14.TabIndex = 17
        Me.TextBox14.MaxLength = 10
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(300, 145)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "MIMS"
        Me.TextBox15.Location = New System.Drawing.Point(430, 142)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(150, 20)
        Me.TextBox15.TabIndex = 18
        Me.TextBox15.MaxLength = 10
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(300, 171)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Generic code"
        Me.TextBox16.Location = New System.Drawing.Point(430, 168)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(150, 20)
        Me.TextBox16.TabIndex = 19
        Me.TextBox16.MaxLength = 9
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(300, 197)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Generic description"
        Me.TextBox17.Location = New System.Drawing.Point(430, 194)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(150, 20)
        Me.TextBox17.TabIndex = 20
        Me.TextBox17.MaxLength = 50
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(300, 223)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Generic manufacturer"
        Me.TextBox18.Location = New System.Drawing.Point(430, 220)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(150, 20)
        Me.TextBox18.TabIndex = 21
        Me.TextBox18.MaxLength = 50
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(300, 249)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Amount"
        Me.TextBox19.Location = New System.Drawing.Point(430, 246)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(150, 20)
        Me.TextBox19.TabIndex = 22
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(300, 275)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Amount (excl. VAT)"
        Me.TextBox20.Location = New System.Drawing.Point(430, 272)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(150, 20)
        Me.TextBox20.TabIndex = 23
        Me.TextBox20.ReadOnly = True
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(300, 301)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "VAT"
        Me.TextBox21.Location = New System.Drawing.Point(430, 298)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(150, 20)
        Me.TextBox21.TabIndex = 24
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(300, 327)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Total (incl. VAT)"
        Me.TextBox22.Location = New System.Drawing.Point(430, 324)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(150, 20)
        Me.TextBox22.TabIndex = 25
        Me.TextBox22.ReadOnly = True
        Me.btnSave.Location = New System.Drawing.Point(430, 358)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.TabIndex = 26
        Me.btnSave.Text = "Save"
        Me.btnClose.Location = New System.Drawing.Point(505, 358)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 27
        Me.btnClose.Text = "Close"
        Me.AcceptButton = Me.btnSave
        Me.CancelButton = Me.btnClose
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 392)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TextBox1, Me.Label2, Me.TextBox2, Me.Label3, Me.TextBox3, Me.Label4, Me.TextBox4, _
            Me.Label5, Me.TextBox5, Me.Label6, Me.TextBox6, Me.Label7, Me.TextBox7, Me.Label8, Me.TextBox8, _
            Me.Label9, Me.TextBox9, Me.Label10, Me.DateTimePicker1, Me.Label11, Me.DateTimePicker2, Me.Label12, Me.DateTimePicker3, _
            Me.Label13, Me.DateTimePicker4, Me.Label14, Me.TextBox10, Me.Label15, Me.TextBox11, Me.Label16, Me.TextBox12, _
            Me.Label17, Me.TextBox13, Me.Label18, Me.TextBox14, Me.Label19, Me.TextBox15, Me.Label20, Me.TextBox16, _
            Me.Label21, Me.TextBox17, Me.Label22, Me.TextBox18, Me.Label23, Me.TextBox19, Me.Label24, Me.TextBox20, _
            Me.Label25, Me.TextBox21, Me.Label26, Me.TextBox22, Me.btnSave, Me.btnClose})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmMedAdd"
        Me.Text = "Add New Medicine"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
