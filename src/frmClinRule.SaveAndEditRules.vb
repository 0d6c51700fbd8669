Partial Public Class frmClinRule
    Inherits System.Windows.Forms.Form

    Private Sub TextBox17_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox17.Leave

        ' Each branch copies the text, clears Box17Caller so it cannot be reused, hides the shared
        ' box and turns validation of the calling panel back on.
        If Box17Caller = "Panel153" Then
            'Print description to TextBox6 if Box17Caller = Panel153
            TextBox6.Text = TextBox17.Text
            Box17Caller = ""
            TextBox17.Visible = False
            Panel153.CausesValidation = True
        End If
        If Box17Caller = "Panel155" Then
            'Print description to TextBox16 if Box17Caller = Panel155
            TextBox16.Text = TextBox17.Text
            Box17Caller = ""
            TextBox17.Visible = False
            Panel155.CausesValidation = True
        End If
        ' The last character picks the target box, e.g. "Panel157B" gives "B" and fills TextBox24.
        If Box17Caller Like "Panel157*" Then
            Dim X2 As Integer
            X2 = Len(Box17Caller)
            Dim xName As String = Box17Caller.Substring(X2 - 1)
            Select Case xName
                Case "A"
                    TextBox23.Text = TextBox17.Text
                    Box17Caller = ""
                    TextBox17.Visible = False
                    Panel157.CausesValidation = True
                Case "B"
                    TextBox24.Text = TextBox17.Text
                    Box17Caller = ""
                    TextBox17.Visible = False
                    Panel157.CausesValidation = True
                Case "C"
                    TextBox22.Text = TextBox17.Text
                    Box17Caller = ""
                    TextBox17.Visible = False
                    Panel157.CausesValidation = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The message code is fixed and locked; the label previews the message from the tariffs
    ''' currently in TextBox6.
    ''' </summary>
    Private Sub TextBox7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.Enter
        TextBox7.Text = "443"
        TextBox7.ReadOnly = True
        Label11.Text = "Not together with " & TextBox6.Text
    End Sub

    Private Sub TextBox8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.Enter
        If ComboBox6.Text = "Yes" Then
            TextBox8.Text = "409"
            TextBox8.ReadOnly = True
            Label20.Text = "Authority required"
        End If
        ' This check runs second, so when both combos say Yes the tooth number message wins.
        If ComboBox5.Text = "Yes" Then
            TextBox8.Text = "448"
            TextBox8.ReadOnly = True
            Label20.Text = "Tooth number required"
        End If

    End Sub

    Private Sub TextBox11_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.Enter
        TextBox11.Text = "417"
        TextBox11.ReadOnly = True

        ' With TextBox12 "2", TextBox19 "6" and ComboBox7 "Months" this reads "Maximum 2 every 6
        ' Months"; any ComboBox8 value switches to the "per" form.
        If ComboBox8.Text = "" Then
            Label23.Text = "Maximum " & TextBox12.Text & " every " & TextBox19.Text & " " & ComboBox7.Text
        Else
            Label23.Text = "Maximum " & TextBox12.Text & " per " & ComboBox8.Text
        End If

    End Sub

    Private Sub TextBox13_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox13.Enter
        TextBox13.Text = "413"
        TextBox13.ReadOnly = True
        Label33.Text = "Must be together with " & TextBox16.Text
    End Sub

    Private Sub Panel153_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Panel153.Validating
        Dim x1 As Integer = 0
        Dim xError As String = ""

        'Read the value entered into the main tariff code (TextBox6) and check the value whether it is a valid tariff CDT - text value
        'This will be done as validate tariff button was too expensive to implement - because users did not read and click save and completed the action incorrectly.

        Dim testArr() As String
        ' A list like "X1, X2" gives two trimmed lookups; an empty box or a trailing comma yields
        ' an empty entry that is looked up as well.
        testArr = TextBox6.Text.Split(","c)

        For x1 = 0 To testArr.Length - 1
            Dim xVal As String = testArr(x1).Trim
            Try
                ' Each fill replaces the table contents, so the count reflects only the code just
                ' looked up.
                LstTariffValidationTableAdapter1.FillByTariff(DsClinRules.lstTariffValidation, testArr(x1).Trim)
                If DsClinRules.lstTariffValidation.Count > 0 Then
                    ErrorProvider1.SetError(TextBox6, Nothing)
                Else
                    ErrorProvider1.SetError(TextBox6, "Invalid tariff code entered near tariff " & testArr(x1).Trim)
                    ' xError is rebuilt from all four error providers each time a check fails, so
                    ' it holds every message set so far on TextBox6, ComboBox4, ComboBox3 and
                    ' TextBox5.
                    xError = ErrorProvider1.GetError(TextBox6) & ErrorProvider1.GetError(ComboBox4) & ErrorProvider1.GetError(ComboBox3) & ErrorProvider1.GetError(TextBox5)
                End If
            Catch ex As Exception
                MsgBox("Ooops - The following error occured - " & ex.Message.ToString.ToUpper)
            End Try


        Next

        'Now check if the Trailing period is zero
        'If the allowed Trailing period is not entered e.g just the Number of tariffs and tariff code entered, restricition is per member per claim
        'Values in trailing period fields are not required
        If Len(ComboBox4.Text) = 0 And CheckBoxPCL.Checked = False Then
            ErrorProvider1.SetError(ComboBox4, "Value must be selected")
            xError = ErrorProvider1.GetError(TextBox6) & ErrorProvider1.GetError(ComboBox4) & ErrorProvider1.GetError(ComboBox3) & ErrorProvider1.GetError(TextBox5)
        Else
            ErrorProvider1.SetError(ComboBox4, Nothing)
        End If

        ' SelectedItem is compared late-bound, so no selection compares equal to the empty string
        ' and counts as missing.
        If ComboBox4.SelectedItem = "Yes" And ComboBox3.SelectedItem = "" Then
            ErrorProvider1.SetError(ComboBox3, "Value must be selected")
            xError = ErrorProvider1.GetError(TextBox6) & ErrorProvider1.GetError(ComboBox4) & ErrorProvider1.GetError(ComboBox3) & ErrorProvider1.GetError(TextBox5)
        Else
            ErrorProvider1.SetError(ComboBox3, Nothing)
        End If

        If (Not IsNumeric(TextBox5.Text) And ComboBox4.SelectedItem = "Yes") Then
            ErrorProvider1.SetError(TextBox5, "Value must be selected")
            xError = ErrorProvider1.GetError(TextBox6) & ErrorProvider1.GetError(ComboBox4) & ErrorProvider1.GetError(ComboBox3) & ErrorProvider1.GetError(TextBox5)
        Else
            ErrorProvider1.SetError(TextBox5, Nothing)
        End If

        ' This runs after the earlier ComboBox4 check, so its Else clears that icon; the message
        ' already captured in xError still counts.
        If CheckBoxPCL.Checked = True And ComboBox4.Text <> "" Then
            ErrorProvider1.SetError(ComboBox4, "Can not enter a Trailing period when the restriction is per claim")
            xError = ErrorProvider1.GetError(TextBox6) & ErrorProvider1.GetError(ComboBox4) & ErrorProvider1.GetError(ComboBox3) & ErrorProvider1.GetError(TextBox5)
        Else
            ErrorProvider1.SetError(ComboBox4, Nothing)
        End If


        ' Cancellation depends on the text gathered in xError, not on the icons shown now, so a
        ' message captured earlier still cancels after a later check clears that icon.
        If xError > "" Then
            e.Cancel = True
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim msgresult As DialogResult
        Dim msgcode As Integer = 0
        Dim xReturn As String
        Dim xError As String = Nothing
        msgresult = DialogResult.Yes

        If Panel152.Visible = True Then


            ' Any existing rule of this type for the tariff only asks for confirmation; answering
            ' No skips the insert.
            TblClinRuleTableAdapter1.FillByTariffCRType(DsClinRules.tblClinRule, Label40.Text, "Age")

            If DsClinRules.tblClinRule.Count > 0 Then
                msgresult = MsgBox("You are trying to save a duplicate -Age- Test.  Are you sure?", MsgBoxStyle.YesNo)
            End If

            TblValueListTableAdapter.FillByErrorMsg(DsClinRules.tblValueList, TextBox2.Text, "CRNormalMsg") 'Get the normal message and if entered insert the value into the following Insert column
            If DsClinRules.tblValueList.Count > 0 Then
                ' Each later panel sets msgcode back to 0 before its lookup, so a panel whose
                ' message is not found saves 0, not the ID found for an earlier panel.
                msgcode = DsClinRules.tblValueList(0).ID
            End If

            'Code here does not call the updatecriteria routine. Instead inserts a record here into the table
            xError = ErrorProvider1.GetError(Panel152)
            ' Unlike the other panels, an error here or a No answer jumps to exitsub, which skips
            ' every later panel and the final grid, button and width reset.
            If xError = Nothing And msgresult = DialogResult.Yes Then
                xReturn = GetOperator(ComboBox1.Text)
                Try
                    TblClinRuleTableAdapter1.Insert(99, Label40.Text, "Age", "No Description", TextBox1.Text, xReturn, ComboBox2.Text, "", "", "", "", "", "Add", msgcode, TextBox2.Text, "", 0)
                Catch ex As Exception
                    MsgBox("Oooops - The database could not be updated due to " & ex.Message)
                End Try

                ClosePanel(Panel152)
            Else
                GoTo exitsub
            End If

            xError = ""
            ' Reset so a No in this block does not block the panels that follow.
            msgresult = DialogResult.Yes 'reset the message back to yes for original state
        End If


        If Panel153.Visible = True Then
            'Check if a duplicate record is being created here


            TblClinRuleTableAdapter1.FillByTariffCRType(DsClinRules.tblClinRule, Label40.Text, "Combo")

            If DsClinRules.tblClinRule.Count > 0 Then
                msgresult = MsgBox("You are trying to save a duplicate -Combo- Test.  Are you sure?", MsgBoxStyle.YesNo)
            End If


            msgcode = 0
            TblValueListTableAdapter.FillByErrorMsg(DsClinRules.tblValueList, TextBox7.Text, "CRNormalMsg") 'Get the normal message and if entered insert the value into the following Insert column
            If DsClinRules.tblValueList.Count > 0 Then
                msgcode = DsClinRules.tblValueList(0).ID
            End If

            'Code here does not call the updatecriteria routine. Instead inserts a record here into the table
            xError = ErrorProvider1.GetError(Panel153)
            If xError = Nothing And msgresult = DialogResult.Yes Then

                'This code will not catch duplicates e.g. tariff is being redone -> message and new cdt number are not relevant big one
                Dim xPCL As String = String.Empty
                If ComboBox4.Text = "Yes" Then
                    xPCL = "NT-TP"
                Else
                    xPCL = ""
                End If

                ' The per-claim checkbox overrides the trailing-period flag, so a checked box
                ' always stores "NT-PCL".
                If CheckBoxPCL.Checked = True Then
                    xPCL = "NT-PCL"
                End If

                TblClinRuleTableAdapter1.Insert(99, Label40.Text, "Combo", "", TextBox5.Text, ComboBox3.Text, "", "", "", "", xPCL, TextBox6.Text, "Add", msgcode, TextBox7.Text, "", 0)

                ClosePanel(Panel153)
            End If

            xError = ""
            msgresult = DialogResult.Yes 'reset the message back to yes for original state
        End If

        If Panel156.Visible = True Then


            TblClinRuleTableAdapter1.FillByTariffCRType(DsClinRules.tblClinRule, Label40.Text, "Req")

            If DsClinRules.tblClinRule.Count > 0 Then
                msgresult = MsgBox("You are trying to save a duplicate -Req- Test.  Are you sure?", MsgBoxStyle.YesNo)
            End If


            msgcode = 0
            TblValueListTableAdapter.FillByErrorMsg(DsClinRules.tblValueList, TextBox8.Text, "CRNormalMsg") 'Get the normal message and if entered insert the value into the following Insert column
            If DsClinRules.tblValueList.Count > 0 Then
                msgcode = DsClinRules.tblValueList(0).ID
            End If

            'Code here does not call the updatecriteria routine. Instead inserts a record here into the table
            xError = ErrorProvider1.GetError(Panel156)
            If xError = Nothing And msgresult = DialogResult.Yes Then
                TblClinRuleTableAdapter1.Insert(99, Label40.Text, "Req", "", ComboBox5.Text, ComboBox6.Text, "", "", "", "", "", TextBox18.Text, "Add", msgcode, TextBox8.Text, "", 0)

                ClosePanel(Panel156)
            End If

            xError = ""
            msgresult = DialogResult.Yes 'reset the message back to yes for original state
        End If

        If Panel154.Visible = True Then


            TblClinRuleTableAdapter1.FillByTariffCRType(DsClinRules.tblClinRule, Label40.Text, "QtyRes")

            If DsClinRules.tblClinRule.Count > 0 Then
                msgresult = MsgBox("You are trying to save a duplicate -QtyRes- Test.  Are you sure?", MsgBoxStyle.YesNo)
            End If


            msgcode = 0
            TblValueListTableAdapter.FillByErrorMsg(DsClinRules.tblValueList, TextBox11.Text, "CRNormalMsg") 'Get the normal message and if entered insert the value into the following Insert column
            If DsClinRules.tblValueList.Count > 0 Then
                msgcode = DsClinRules.tblValueList(0).ID
            End If

            'Code here does not call the updatecriteria routine. Instead inserts a record here into the table
            xError = ErrorProvider1.GetError(Panel154)
            If xError = Nothing And msgresult = DialogResult.Yes Then
                TblClinRuleTableAdapter1.Insert(99, Label40.Text, "QtyRes", "", TextBox12.Text, TextBox19.Text, ComboBox7.Text, ComboBox8.Text, "", "", "", "", "Add", msgcode, TextBox11.Text, "", 0)

                ClosePanel(Panel154)
            End If

            xError = ""
            msgresult = DialogResult.Yes 'reset the message back to yes for original state
        End If

        If Panel155.Visible = True Then
            TblClinRuleTableAdapter1.FillByTariffCRType(DsClinRules.tblClinRule, Label40.Text, "Other")

            If DsClinRules.tblClinRule.Count > 0 Then
                msgresult = MsgBox("You are trying to save a duplicate -Other- Test.  Are you sure?", MsgBoxStyle.YesNo)
            End If


            msgcode = 0
            TblValueListTableAdapter.FillByErrorMsg(DsClinRules.tblValueList, TextBox13.Text, "CRNormalMsg") 'Get the normal message and if entered insert the value into the following Insert column
            If DsClinRules.tblValueList.Count > 0 Then
                msgcode = DsClinRules.tblValueList(0).ID
            End If

            'Code here does not call the updatecriteria routine. Instead inserts a record here into the table
            xError = ErrorProvider1.GetError(Panel155)
            If xError = Nothing And msgresult = DialogResult.Yes Then

                Dim xCodeType As String = ComboBox11.Text
                Dim xCodeTypeVal As String
                ' The case labels must match the combo text exactly; anything else, including no
                ' selection, is stored as "MW".
                Select Case xCodeType
                    Case "Must be with"
                        xCodeTypeVal = "MW"
                    Case "Must follow"
                        xCodeTypeVal = "MF"
                    Case "Must be with of follow"
                        xCodeTypeVal = "MWF"
                    Case Else
                        xCodeTypeVal = "MW"
                End Select

                TblClinRuleTableAdapter1.Insert(99, Label40.Text, "Other", "", TextBox15.Text, ComboBox9.Text, "", "", "", "", xCodeTypeVal, TextBox16.Text, "Add", msgcode, TextBox13.Text, "", 0)

                ClosePanel(Panel155)
            End If

            xError = ""
            msgresult = DialogResult.Yes 'reset the message back to yes for original state
        End If

        If Panel158.Visible = True Then

            If Len(TextBox28.Text) > 0 And Len(TextBox25.Text) > 0 And Len(ComboBox14.Text) > 0 Then
                ' This rule is keyed on TextBox28 rather than Label40, and is saved only when
                ' TextBox28, TextBox25 and ComboBox14 all have text.
                TblClinRuleTableAdapter1.Insert(99, TextBox28.Text, "TarPerType", "", ComboBox14.Text, "", "", "", "", "", "", TextBox25.Text, "Add", 0, "484", "484", 1)
            Else
                MsgBox("Could not save the Tariff per Type details due to errors")
            End If

            ' The panel is cleared and hidden even when the save was refused, so the entries are
            ' lost either way.
            ClosePanel(Panel158)

        End If

        If Panel157.Visible = True Then

            msgcode = 0
            TblValueListTableAdapter.FillByErrorMsg(DsClinRules.tblValueList, TextBox20.Text, "CRNormalMsg") 'Get the normal message and if entered insert the value into the following Insert column
            If DsClinRules.tblValueList.Count > 0 Then
                msgcode = DsClinRules.tblValueList(0).ID
            End If

            ' Each non-empty lab box gives its own row; empty boxes are skipped.
            If Len(TextBox23.Text) > 0 Then
                TblClinRuleTableAdapter1.Insert(99, Label40.Text, "Lab Codes", "", "", "", "", "", "", "", "", TextBox23.Text, "Add", msgcode, TextBox20.Text, "", 1)
                TblClinRuleAddInfoTableAdapter1.UpdateStatus(Label40.Text, "Lab Codes")
            End If
            If Len(TextBox24.Text) > 0 Then
                TblClinRuleTableAdapter1.Insert(99, Label40.Text, "Lab Add", "", "", "", "", "", "", "", "", TextBox24.Text, "Add", msgcode, TextBox20.Text, "", 1)
                TblClinRuleAddInfoTableAdapter1.UpdateStatus(Label40.Text, "Lab Add")
            End If
            If Len(TextBox22.Text) > 0 Then
                'If Ok then insert the record - inserts are stopped with Cancel = True on Panel Validation
                TblClinRuleTableAdapter1.Insert(99, Label40.Text, "Lab NT", "", "", "", "", "", "", "", "", TextBox22.Text, "Add", msgcode, TextBox20.Text, "", 1)
            End If


            ClosePanel(Panel157)
        End If


        DataGridView1.Enabled = True
        ' Reloads the rule list so the grid shows the rows just inserted.
        TblClinRuleTableAdapter1.FillByTariff(DsClinRules.tblClinRule, Label40.Text)
        FillClinRules(Label40.Text)

        Button2.Visible = False
        Button3.Visible = False

        Me.Width = xFormSize

exitsub:

    End Sub

    ''' <summary>
    ''' Maps the combo wording to a stored operator, e.g. "Less Than or equal to" gives "=&lt;";
    ''' unrecognised or empty text gives "=". No return type is declared, so the result is an
    ''' Object.
    ''' </summary>
    Private Function GetOperator(ByVal xDes As String)
        Select Case xDes
            Case "Less Than"
                Return "<"
            Case "More Than"
                Return ">"
            Case "Less Than or equal to"
                Return "=<"
            Case "More Than or equal to"
                Return "=>"
            Case Else
                Return "="
        End Select
    End Function

    Private Sub DataGridView3_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView3.CellValidating
        Dim xdg As DataGridView = CType(sender, DataGridView)

        Dim currentColumnCell As DataGridViewCell = DataGridView3.CurrentCell
        Dim currentrow As DataGridViewRow = DataGridView3.CurrentRow
        ' Current is late-bound to its underlying row, so the binding source must be positioned on
        ' a row when this runs.
        Dim currentRowState As DataRowState = CType(DsClinRulesBindingSource.Current.row.rowstate, System.Data.DataRowState)
        Dim currentrows As DataRow = DsClinRulesBindingSource.Current.row

        ' The column is taken from the grid's current cell rather than from e.ColumnIndex.
        If currentColumnCell.ColumnIndex = 6 Then
            Dim style As String = currentColumnCell.EditedFormattedValue
            ' Units are matched case-sensitively, so "days" is rejected; empty and numeric values
            ' are also accepted.
            If style = "Days" Or style = "Months" Or style = "Years" Or style = "Weeks" Or String.IsNullOrEmpty(style) Or IsNumeric(style) Then

            Else
                MsgBox("Invalid value entered Only Days, Weeks, Months or Years are valid values")
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub DataGridView3_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.RowValidated

        Dim currentrows As DataRow = DsClinRulesBindingSource.Current.row
        Dim currentRowState As DataRowState = currentrows.RowState
        Select Case currentRowState
            Case DataRowState.Modified
                ' Only the table-wide update below is inside the Try; an exception from this
                ' single-row update leaves the handler uncaught.
                TblClinRuleTableAdapter1.Update(currentrows)
            Case Else

        End Select

        Try
            TblClinRuleTableAdapter1.Update(DsClinRules.tblClinRule)
        Catch ex As Exception
            MsgBox("Ooops - An error occurred with the following text " & ex.Message.ToUpper())
        End Try

    End Sub

    ''' <summary>
    ''' Types are matched exactly, so controls derived from TextBox, CheckBox or ComboBox are not
    ''' cleared, and recursion only enters plain Panels.
    ''' </summary>
    Private Sub ClearAllControls(ByRef container As Panel, Optional ByVal Recurse As Boolean = True)
        For Each ctrl As Control In container.Controls
            If ctrl.GetType Is GetType(TextBox) Then
                Dim txt As TextBox = CType(ctrl, TextBox)
                txt.Text = String.Empty
            End If

            If ctrl.GetType Is GetType(CheckBox) Then
                Dim CheckBox As CheckBox = CType(ctrl, CheckBox)
                CheckBox.Checked = False
            End If

            If ctrl.GetType Is GetType(ComboBox) Then
                Dim ComboBox As ComboBox = CType(ctrl, ComboBox)
                ' -1 clears the selection rather than choosing the first item.
                ComboBox.SelectedIndex = -1
            End If

            If Recurse Then
                If ctrl.GetType Is GetType(Panel) Then
                    Dim pan As Panel = CType(ctrl, Panel)
                    ClearAllControls(pan, Recurse)
                End If
            End If
        Next
    End Sub
End Class
