Partial Public Class frmClinRule
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leaves add mode by hiding the rule-type chooser and enabling the tariff grid again. The rule
    ''' grid for the tariff in Label40 is shown again only when rules were loaded.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Cancel the choice of rule types
        Label2.Visible = False
        DataGridView2.Visible = False
        Button1.Visible = False
        Button3.Visible = False
        DataGridView1.Enabled = True
        If DsClinRules.tblClinRule.Count > 0 Then FillClinRules(Label40.Text)
    End Sub

    ''' <summary>
    ''' One handler serves three checkboxes, and the suffix letter records which of them opened the
    ''' shared TextBox17. Validation on Panel157 is switched off so that moving the focus to
    ''' TextBox17 cannot be cancelled by the panel's checks.
    ''' </summary>
    Private Sub CheckBox13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox13.Click, CheckBox16.Click, CheckBox17.Click
        'A = Lab Codes (TextBox23), B = Lab Add (TextBox24), C = Lab NT (TextBox22)
        Box17Caller = "Panel157" & If(sender Is CheckBox13, "A", If(sender Is CheckBox16, "B", "C"))
        Panel157.CausesValidation = False
        With Me.TextBox17
            .Location = New Point(MousePosition.X, MousePosition.Y - 200)
            .Visible = True
            .BringToFront()
            .Focus()
        End With
    End Sub

    ''' <summary>
    ''' This runs on both Click and CheckedChanged, so one click can run it twice, which is harmless
    ''' because clearing is repeatable. Unchecking enables the period fields again but leaves them
    ''' empty.
    ''' </summary>
    Private Sub CheckBoxPCL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPCL.Click, CheckBoxPCL.CheckedChanged
        'Restriction per claim: no trailing period
        If CheckBoxPCL.Checked Then
            ComboBox4.SelectedIndex = -1
            ComboBox3.SelectedIndex = -1
            TextBox5.Text = ""
            ErrorProvider1.SetError(ComboBox4, Nothing)
        End If
        ComboBox4.Enabled = Not CheckBoxPCL.Checked
        ComboBox3.Enabled = Not CheckBoxPCL.Checked
        TextBox5.Enabled = Not CheckBoxPCL.Checked
    End Sub

    ''' <summary>
    ''' The parent of each X label is cast to Panel, so the cast fails if an X is placed anywhere
    ''' else.
    ''' </summary>
    Private Sub Label49_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label49.Click, Label50.Click, Label51.Click, Label52.Click, Label53.Click, Label54.Click
        'Close the rule panel the X sits on, so Save skips it
        ClosePanel(CType(sender, Label).Parent)
    End Sub

    ''' <summary>Clears and hides a rule panel (closed by its X or saved), first moving the focus out of it without validating it.</summary>
    Private Sub ClosePanel(ByVal xPanel As Panel)
        ' With CausesValidation off, moving the focus to Button2 cannot be blocked by a failing
        ' Validating handler on this panel. The flag is restored afterwards so later visits are
        ' validated.
        If ActiveControl Is xPanel OrElse xPanel.Contains(ActiveControl) Then
            xPanel.CausesValidation = False   'leave the panel without validating it
            Button2.Focus()
            xPanel.CausesValidation = True
        End If
        ClearAllControls(xPanel)
        ' The list is a copy of the child controls. Error icons are cleared only on direct TextBox
        ' and ComboBox children.
        For Each ctrl As Control In xPanel.Controls.Cast(Of Control).ToList
            If TypeOf ctrl Is TextBox OrElse TypeOf ctrl Is ComboBox Then ErrorProvider1.SetError(ctrl, Nothing)
        Next
        xPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Each comma-separated code is looked up, and an empty box still runs one lookup with an empty
    ''' code. A later bad code overwrites the message, so for "8101, 9999, 77" with both last codes
    ''' unknown, only "near tariff 77" shows. xError still records that a bad code was found.
    ''' </summary>
    Private Sub Panel155_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Panel155.Validating
        Dim xError As String = ""
        ErrorProvider1.SetError(TextBox16, Nothing)
        For Each xVal As String In TextBox16.Text.Split(","c)
            LstTariffValidationTableAdapter1.FillByTariff(DsClinRules.lstTariffValidation, xVal.Trim)
            If DsClinRules.lstTariffValidation.Count = 0 Then
                ErrorProvider1.SetError(TextBox16, "Invalid tariff code entered near tariff " & xVal.Trim)
                xError = "x"
            End If
        Next
        ErrorProvider1.SetError(ComboBox11, If(ComboBox11.SelectedIndex < 0, "Value must be selected", Nothing))
        ' The period is optional, but when one is given it must be numeric and a value must be
        ' chosen in ComboBox9.
        ErrorProvider1.SetError(TextBox15, If(TextBox15.Text <> "" And Not IsNumeric(TextBox15.Text), "The period must be a number", Nothing))
        ErrorProvider1.SetError(ComboBox9, If(TextBox15.Text <> "" And ComboBox9.SelectedIndex < 0, "Value must be selected", Nothing))
        ' Joining the texts gives a non-empty string when any single error is set.
        If xError & ErrorProvider1.GetError(ComboBox11) & ErrorProvider1.GetError(TextBox15) & ErrorProvider1.GetError(ComboBox9) > "" Then e.Cancel = True
    End Sub

    Private Sub Panel158_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Panel158.Validating
        ErrorProvider1.SetError(TextBox25, If(TextBox25.Text.Trim = "", "Value must be entered", Nothing))
        For Each xVal As String In TextBox25.Text.Split(","c)
            LstTariffValidationTableAdapter1.FillByTariff(DsClinRules.lstTariffValidation, xVal.Trim)
            ' The blank test stops an empty box from getting the invalid-code message as well as
            ' "Value must be entered".
            If DsClinRules.lstTariffValidation.Count = 0 And TextBox25.Text.Trim <> "" Then ErrorProvider1.SetError(TextBox25, "Invalid tariff code entered near tariff " & xVal.Trim)
        Next
        ErrorProvider1.SetError(TextBox28, If(TextBox28.Text.Trim = "", "Value must be entered", Nothing))
        ErrorProvider1.SetError(ComboBox14, If(ComboBox14.Text.Trim = "", "Value must be entered", Nothing))
        If ErrorProvider1.GetError(TextBox25) & ErrorProvider1.GetError(TextBox28) & ErrorProvider1.GetError(ComboBox14) > "" Then e.Cancel = True
    End Sub

    Private Sub TextBox20_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.Enter
        ' Every laboratory restriction gets the fixed value 460, which cannot be edited.
        TextBox20.Text = "460"
        TextBox20.ReadOnly = True
        Label43.Text = "Laboratory restriction"
    End Sub

    Private Sub TextBox23_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox23.Leave, TextBox24.Leave
        'Lab codes / lab add-ons: temporary rows (status T) for the quantities; Save sets them to A
        Dim xBox As TextBox = sender
        Dim xType As String = If(xBox Is TextBox23, "Lab Codes", "Lab Add")
        ' A blank box leaves any earlier temporary rows in place.
        If xBox.Text.Trim = "" Then Exit Sub
        ' Earlier temporary rows for this tariff and type are removed first, so leaving the box
        ' again does not add duplicates.
        TblClinRuleAddInfoTableAdapter1.DeleteTempPerCode(xCurrentTariff, xType)
        For Each xCode As String In xBox.Text.Split(","c)
            ' Codes that are not numeric are skipped, so "101, x, 205" inserts 101 and 205.
            If IsNumeric(xCode) Then TblClinRuleAddInfoTableAdapter1.Insert(xCurrentTariff, xCode.Trim, Nothing, "T", xType)
        Next
        Using frm As New frmClinAdditional
            ' The box name in Tag tells frmClinAdditional which list, lab codes or lab add-ons, it
            ' was opened for.
            frm.Tag = xBox.Name
            frm.ShowDialog()
        End Using
    End Sub
End Class
