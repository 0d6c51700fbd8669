' Lets a user pick a tariff, load its clinical rules, then either view them in DataGridView3 or
' choose rule types to add. Loading fills the distinct-tariff list. A user-driven selection in
' DataGridView1 reloads tblClinRule for that tariff and asks whether to view or add. In add mode
' DataGridView2 lists value-list rows, and Button1 lays out one panel per recognised rule type it
' finds among the selected rows, in wrapping rows. Panel152 validates its age inputs, and
' CheckBox5 and CheckBox10 open TextBox17 near the mouse, noting the opening panel in the
' form-level Box17Caller.
Option Explicit On

Partial Public Class frmClinRule
    Inherits System.Windows.Forms.Form

    Private Sub frmClinRule_Load(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) Handles MyBase.Load

        ' The tariff list is loaded before the form shows, so DataGridView1 has rows to select.
        Me.LstDistinctTariffNoSchemeTableAdapter.Fill(Me.DsClinRules.lstDistinctTariffNoScheme)
        Me.Location = New Point(0, 0)
        DataGridView3.BringToFront()
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged

        ' The tariff code is read before the focus check, so this lookup runs on every selection
        ' change, not just user clicks.
        Dim R As DataRow = LstDistinctTariffBindingSource.Current.row
        Dim xTariffCode As String = R("tTariffCode")
        Dim xMsg As MsgBoxResult

        ' Only act when the grid has focus; selection changes raised while code refills or rebinds
        ' the grid are ignored.
        If sender.focused = True Then   'ignore triggers from code behind
            ' Constraints are switched off before loading only this tariff's rows, so the partial
            ' fill is not stopped by dataset constraint checks.
            DsClinRules.EnforceConstraints = False
            Me.TblClinRuleTableAdapter1.FillByTariff(DsClinRules.tblClinRule, xTariffCode)
            Me.Label40.Text = xTariffCode
            ' The chosen tariff is kept in a form-level field as well as shown in Label40.
            xCurrentTariff = xTariffCode


            ' With no rules the user is asked whether to add some; otherwise the existing rules
            ' are shown at once through the filtered grid.
            If DsClinRules.tblClinRule.Count = 0 Then
                xMsg = MsgBox("No clinical rules found for tariff " & xTariffCode & ".  Would you like to add Clinical Rules for this tariff", MsgBoxStyle.YesNo, "I-Tooth Info Message")
            Else
                FillClinRules(xTariffCode)
            End If


            ' When rules exist, xMsg was never assigned and keeps its default value, so it cannot
            ' equal Yes and control falls to the second question.
            If xMsg = MsgBoxResult.Yes Then 'Add rules
                ' Add mode: load the value list into DataGridView2, hide the existing rules and
                ' disable DataGridView1 so the tariff cannot change mid-entry.
                TblValueListTableAdapter.FillClinRules(DsClinRules.tblValueList)
                Me.DataGridView3.Visible = False
                Label2.Visible = True
                DataGridView2.Visible = True
                Button1.Visible = True
                DataGridView2.Focus()
                Me.DataGridView1.Enabled = False
                Button3.Visible = True
            Else
                ' If the user answered No to adding rules for an empty tariff, the count is still
                ' zero and nothing further happens.
                If DsClinRules.tblClinRule.Count > 0 Then
                    ' Note the sense here: Yes means view, No means add more records.
                    xMsg = MsgBox("Select Yes to view records or No to add additional records", MsgBoxStyle.YesNo)

                    If xMsg = MsgBoxResult.No Then  'Add rules
                        TblValueListTableAdapter.FillClinRules(DsClinRules.tblValueList)
                        Me.DataGridView3.Visible = False
                        Label2.Visible = True
                        DataGridView2.Visible = True
                        Button1.Visible = True
                        DataGridView2.Focus()
                        Me.DataGridView1.Enabled = False
                        Button3.Visible = True
                    Else
                        DataGridView3.Visible = True
                        DataGridView3.BringToFront()
                        Me.Refresh()

                    End If

                End If

            End If

        End If


    End Sub

    Private Sub FillClinRules(ByVal xTariffCode As String)
        ' The rules grid is repositioned each time and narrowed by a binding-source filter rather
        ' than a new query.
        Me.DataGridView3.Location = New Point(316, 46)
        Me.DataGridView3.Visible = True

        ' For tariff 8101 this gives the filter "tTariffcode = '8101'".
        Me.DsClinRulesBindingSource.Filter = "tTariffcode = '" & xTariffCode & "'"

    End Sub

    ''' <summary>
    ''' Runs when focus leaves the panel; setting e.Cancel keeps focus inside until age, ComboBox1
    ''' and ComboBox2 all pass.
    ''' </summary>
    Private Sub Panel152_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Panel152.Validating
        ' User has changed focus to another control on the form, so validate that all fields are complete
        Dim iError As String = ""

        If IsNumeric(TextBox1.Text) = False Then
            Me.ErrorProvider1.SetError(TextBox1, "The age must a numerical value")
            ' iError collects every current message from the three controls, so it is non-empty if
            ' any one is flagged, e.g. age "abc" with both combos chosen gives just the age
            ' message.
            iError = Me.ErrorProvider1.GetError(TextBox1) & Me.ErrorProvider1.GetError(ComboBox1) & Me.ErrorProvider1.GetError(ComboBox2)
        Else
            Me.ErrorProvider1.SetError(TextBox1, Nothing)
        End If

        ' A combo with no selection has SelectedItem Nothing, which VB treats as equal to "", so
        ' it is flagged too.
        If ComboBox1.SelectedItem = "" Then
            Me.ErrorProvider1.SetError(ComboBox1, "Value must be selected")
            iError = Me.ErrorProvider1.GetError(TextBox1) & Me.ErrorProvider1.GetError(ComboBox1) & Me.ErrorProvider1.GetError(ComboBox2)
        Else
            Me.ErrorProvider1.SetError(ComboBox1, Nothing)
        End If

        If ComboBox2.SelectedItem = "" Then
            Me.ErrorProvider1.SetError(ComboBox2, "Value must be selected")
            iError = Me.ErrorProvider1.GetError(TextBox1) & Me.ErrorProvider1.GetError(ComboBox1) & Me.ErrorProvider1.GetError(ComboBox2)
        Else
            Me.ErrorProvider1.SetError(ComboBox2, Nothing)
        End If

        ' Any non-empty text compares greater than "", so a single error cancels the focus change.
        If iError > "" Then
            e.Cancel = True

        End If
    End Sub

    ''' <summary>
    ''' Entering TextBox2 fixes it at "400" and builds the summary label, e.g. "older than", "12",
    ''' "years" gives "Age Restricted - Patient must be older than 12 years".
    ''' </summary>
    Private Sub TextBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.Enter
        TextBox2.Text = "400"
        TextBox2.ReadOnly = True
        Label8.Text = "Age Restricted - Patient must be " & ComboBox1.Text.ToString & " " & TextBox1.Text.Trim & " " & ComboBox2.Text.ToString
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' TextBox3 is cleared and focused every time the box is checked, so earlier text is
        ' discarded.
        If CheckBox2.Checked = True Then
            Me.TextBox3.Visible = True
            TextBox3.Text = ""
            TextBox3.Focus()
        Else
            Me.TextBox3.Visible = False
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim h As Integer
        Dim xRows As List(Of DataRow)
        Dim iCounter As Integer


        ' Panels are laid out from (400, 53); each placed panel moves xLeft by its width plus 2,
        ' and once xLeft passes the old form width it wraps back to 400 one row lower.
        Dim xLeft As Integer = 400
        Dim xTop As Integer = 53
        ' The width is taken before widening by 250, so wrapping uses the old width: with 300-wide
        ' panels and width 900, panels sit at 400 and 702, then 1004 wraps.
        xFormSize = Me.Size.Width
        Me.Width = xFormSize + 250

        ' Only the DataGridView2 rows the user selected decide which panels appear.
        xRows = GetSelected(DataGridView2)

        Label2.Visible = False
        DataGridView2.Visible = False
        Button1.Visible = False
        Button2.Visible = True
        Button3.Visible = False


        For iCounter = 0 To (xRows.Count - 1)
            ' The fifth column holds the rule type name; names matching no case below place no
            ' panel.
            Dim xEvent As String = xRows(iCounter).ItemArray(4)

            Select Case xEvent

                Case "Age Restriction"
                    With Panel152
                        .Visible = True
                        .Location = New Point(xLeft, xTop)
                        ' h starts at 0, so the tab order follows the order in which panels are
                        ' placed.
                        .TabIndex = h
                    End With
                    h = h + 1
                    xLeft = xLeft + Panel152.Size.Width + 2
                    If xLeft > xFormSize Then
                        xLeft = 400
                        xTop = xTop + Panel152.Size.Height + 2
                    End If
                Case "Combination validations"

                    With Panel153
                        .Visible = True
                        .Location = New Point(xLeft, xTop)
                        .TabIndex = h
                    End With
                    h = h + 1
                    xLeft = xLeft + Panel153.Size.Width + 2
                    If xLeft > xFormSize Then
                        xLeft = 400
                        xTop = xTop + Panel153.Size.Height + 2
                    End If
                Case "Quantity Restrictions"

                    With Panel154
                        .Visible = True
                        .Location = New Point(xLeft, xTop)
                        .TabIndex = h
                    End With
                    h = h + 1
                    xLeft = xLeft + Panel154.Size.Width + 2
                    If xLeft > xFormSize Then
                        xLeft = 400
                        xTop = xTop + Panel154.Size.Height + 2
                    End If
                Case "Other Restrictions"
                    With Panel155
                        .Visible = True
                        .Location = New Point(xLeft, xTop)
                        .TabIndex = h
                    End With
                    h = h + 1
                    xLeft = xLeft + Panel155.Size.Width + 2

                    If xLeft > xFormSize Then
                        xLeft = 400
                        xTop = xTop + Panel155.Size.Height + 2
                    End If
                Case "Requirement validation"
                    With Panel156
                        .Visible = True
                        .Location = New Point(xLeft, xTop)
                        .TabIndex = h
                    End With
                    h = h + 1
                    xLeft = xLeft + Panel156.Size.Width + 2

                    If xLeft > xFormSize Then
                        xLeft = 400
                        xTop = xTop + Panel156.Size.Height + 2
                    End If


                Case "Laboratory Restrictions"
                    With Panel157
                        .Visible = True
                        .Location = New Point(xLeft, xTop)
                        .TabIndex = h
                    End With
                    h = h + 1
                    xLeft = xLeft + Panel157.Size.Width + 2

                    If xLeft > xFormSize Then
                        xLeft = 400
                        xTop = xTop + Panel157.Size.Height + 2
                    End If
                Case "TariffPerType"
                    With Panel158
                        .Visible = True
                        .Location = New Point(xLeft, xTop)
                        .TabIndex = h
                        ' The panel's tariff box is taken from the row currently selected in
                        ' DataGridView1.
                        TextBox28.Text = DataGridView1.CurrentRow.Cells("TTariffCodeDataGridViewTextBoxColumn").Value
                    End With
                    h = h + 1
                    xLeft = xLeft + Panel157.Size.Width + 2

                    If xLeft > xFormSize Then
                        xLeft = 400
                        xTop = xTop + Panel157.Size.Height + 2
                    End If

            End Select
        Next

    End Sub

    Private Function GetSelected(ByVal dataGridView As DataGridView) As List(Of DataRow)
        ' Returns a list of datarows that the user has selected
        Dim drList As New List(Of DataRow)
        ' No selection yields an empty list, so Button1 then shows no panels.
        If dataGridView.SelectedRows Is Nothing OrElse dataGridView.SelectedRows.Count = 0 Then
            Return drList
        End If

        For Each r As DataGridViewRow In dataGridView.SelectedRows
            Dim dr As DataRow = Nothing
            Try
                ' A row whose bound item is not a usable DataRowView throws here; the error is
                ' written to debug output and the row skipped.
                Dim rv As DataRowView = r.DataBoundItem
                dr = rv.Row
            Catch ex As Exception
                Debug.WriteLine("Error: " & ex.Message)
            End Try

            If dr Is Nothing Then
                Continue For
            End If

            drList.Add(dr)
        Next

        Return drList

    End Function

    Private Sub CheckBox10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox10.Click

        Dim x As Integer
        Dim y As Integer
        x = MousePosition.X
        y = MousePosition.Y
        ' Box17Caller records which panel opened TextBox17, and Panel155's CausesValidation is
        ' turned off before focus moves to the box.
        Box17Caller = "Panel155"
        Panel155.CausesValidation = False

        With Me.TextBox17
            ' The box is placed at the mouse position, raised 200 pixels above the pointer.
            .Location = New Point(x, y - 200)
            .BringToFront()
            .Visible = True
            .Focus()

        End With
    End Sub
    Private Sub CheckBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox5.Click
        Dim x As Integer
        Dim y As Integer
        x = MousePosition.X
        y = MousePosition.Y
        ' Same as the CheckBox10 handler but for Panel153: the caller is recorded and that panel's
        ' CausesValidation is turned off before TextBox17 is shown.
        Box17Caller = "Panel153"
        Panel153.CausesValidation = False

        With Me.TextBox17
            .Location = New Point(x, y - 200)
            .Visible = True
            .BringToFront()
            .Focus()
        End With

    End Sub

End Class
