' A Windows Forms editor for rule records shown in one data grid, where each grid row holds both a
' rule header and its rule detail. Load fills the DsRules dataset, and the grid reaches it through
' binding sources. Each row is written back to the database as the user leaves it: RowValidating
' inserts new rows and RowValidated updates modified ones, each as a header plus a detail. Deletes
' go to the database first and then to the grid. A context menu on the row headers offers copy,
' paste and delete, and copy and paste move tab- and line-separated text through the clipboard.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System
Public Class frmAddRule
    ''' <summary>
    ''' Set to "Error" or "" by each validation helper, so it holds only the result of the most
    ''' recent check.
    ''' </summary>
    Private xErr As String

    Private Sub frmAddRule_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.TblSchemeTableTableAdapter.Fill(Me.DsRules.tblSchemeTable)
        ' Constraints are switched off after the scheme table is filled and before the rule-detail
        ' fill, so rows from the second fill that break the dataset's keys or null rules do not
        ' throw.
        Me.DsRules.EnforceConstraints = False
        Me.LstRuleDetailsTableAdapter1.Fill(Me.DsRules.lstRuleDetails)
        Me.Location = New Point(0, 0)
        DataGridView1.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
    End Sub

    Private Sub dataGridView1_DataBindingComplete(ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs) Handles DataGridView1.DataBindingComplete
        ' You can optionally add your own handler for this event to customize filter status.
        Dim filterStatus As String = DataGridViewAutoFilter.DataGridViewAutoFilterColumnHeaderCell.GetFilterStatus(DataGridView1)
        ' An empty status means no column filter is active, so both labels are hidden.
        If String.IsNullOrEmpty(filterStatus) Then
            ShowAllLabel.Visible = False
            FilterStatusLabel.Visible = False
        Else
            ShowAllLabel.Visible = True
            FilterStatusLabel.Visible = True
            FilterStatusLabel.Text = filterStatus
        End If
    End Sub

    Private Sub DataGridView1_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseClick
        ' The hit test uses the event's client coordinates, but the menu is shown at MousePosition
        ' because Show(Point) expects screen coordinates.
        Dim ht As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
        If e.Button = MouseButtons.Right Then
            If ht.Type = DataGridViewHitTestType.RowHeader Then
                Dim p As New Point
                Dim mX As Integer = MousePosition.X
                Dim mY As Integer = MousePosition.Y
                p.X = mX
                p.Y = mY
                cm_AddRule.BackColor = Color.AliceBlue
                cm_AddRule.Show(p)
            End If
        End If
    End Sub

    Private Sub DoCellValidation()

    End Sub

    Private Sub DeleteMultipleRows()
        ' Deletion is permanent in the database before the grid is touched, so the confirmation is
        ' the only chance to back out.
        Dim result As MsgBoxResult = MsgBox("Are you sure you want to delete the selected record?", MsgBoxStyle.OkCancel, "Delete Record")
        If result = MsgBoxResult.Ok Then
            Dim i As Integer
            For Each row As DataGridViewRow In DataGridView1.SelectedRows
                DataGridView1.Rows(row.Index).Selected = True
                Dim xID_Details As Integer = DataGridView1.Rows(row.Index).Cells("ID_Details").Value
                Dim xId As Integer = DataGridView1.Rows(row.Index).Cells("ID_Header").Value
                ' For each selected row, the detail rows for the header ID are deleted before the
                ' header itself, so the children go first.
                Me.TblRuleDetailTableAdapter1.DeleteAllforRule(xId)
                Me.TblRuleHeaderTableAdapter1.Delete(xId)
            Next

            ' Rows are removed from the last selected index down, because each removal shrinks
            ' SelectedRows. For example, with 3 selected rows it removes items 2, 1 and then 0, so
            ' every index stays valid.
            For i = Me.DataGridView1.SelectedRows.Count - 1 To 0 Step -1
                Me.DataGridView1.Rows.Remove(Me.DataGridView1.SelectedRows(i))
            Next
        Else
            ' On Cancel, only a pending edit on the current bound row is discarded.
            LstRuleViewBindingSource.CancelEdit()
        End If
    End Sub


    Private Sub cmiCopy_Click1(sender As System.Object, e As System.EventArgs) Handles cmiCopy.Click
        Dim row As DataGridViewRow
        Try
            ' With nothing selected, nothing is put on the clipboard.
            If DataGridView1.SelectedCells.Count <= 0 Then Exit Sub
            For Each row In DataGridView1.SelectedRows
                ' Mono copies hidden cells too, and drops data not copied: the rows' shown cells, copied.
                Clipboard.SetDataObject(String.Join(vbCrLf, DataGridView1.SelectedRows.Cast(Of DataGridViewRow).OrderBy(Function(r) r.Index).Select(Function(r) String.Join(vbTab, r.Cells.Cast(Of DataGridViewCell).Where(Function(c) c.Visible).Select(Function(c) c.FormattedValue)))), True)
            Next
        Catch ex As Exception
            MsgBox("A copy error ocurred with the following message: " & ex.Message)
        End Try
    End Sub

    Private Sub cmiPaste_Click1(sender As System.Object, e As System.EventArgs) Handles cmiPaste.Click

        Dim s As String = Clipboard.GetText()
        Dim lines As String() = s.Split(Environment.NewLine)
        Dim cells As String()
        ' The paste is anchored at the first selected cell, so at least one cell must be selected
        ' before the Try block runs.
        Dim rowIndex As Integer = DataGridView1.SelectedCells(0).RowIndex
        Dim colIndex As Integer = DataGridView1.SelectedCells(0).ColumnIndex
        Dim cell As DataGridViewCell
        Dim errorMessage As String = String.Empty
        Dim iVisible As String

        Try
        For i As Integer = 0 To lines.Length - 1
            ' A line that is empty once a leading line feed is removed is skipped, such as the
            ' empty piece after the clipboard's final line break.
            If lines(i).TrimStart(ControlChars.Lf) <> "" Then
                cells = lines(i).Split(Chr(Keys.Tab))
                ' Every line restarts at the anchor column, so a block of text pastes as a
                ' rectangle.
                Dim cIndex As Integer = colIndex

                For j As Integer = 0 To cells.Length - 1
                    ' Values past the last grid column are dropped for that line.
                    If cIndex > DataGridView1.ColumnCount - 1 Then
                        Exit For
                    End If

                    ' When the grid runs out of rows, the whole paste stops and any remaining
                    ' lines are discarded.
                    If rowIndex > DataGridView1.Rows.Count - 1 Then
                        Exit Sub
                    End If
                    cell = DataGridView1(cIndex, rowIndex)
                    iVisible = DataGridView1.Columns(cIndex).Visible
                    ' Column 2 never receives a value, and the j adjustments make it consume one.
                    ' For example, with the anchor at column 1 and "a<TAB>b<TAB>c", a goes to
                    ' column 1, b is dropped, and c goes to column 3.
                    If cIndex = 2 Then iVisible = False : j += 1
                    If iVisible Then
                        cell.Value = cells(j).TrimStart()
                    Else
                        ' A hidden column consumes no value: j is stepped back here and advanced
                        ' again by Next, so the same value is tried on the next column.
                        j -= 1
                    End If
                    cell = Nothing
                    cIndex += 1
                Next

                ' Pending edits are committed after each pasted line, before the next grid row is
                ' filled.
                rowIndex += 1: LstRuleViewBindingSource.EndEdit() : DataGridView1.EndEdit()
            End If
        Next

        Catch ex As Exception
            ' Catch errors from cell edit validations. 
            MsgBox("An paste error ocurred with the following message: " & ex.Message.ToUpper & ex.StackTrace)
        End Try

    End Sub

    Private Sub cmiDelete_Click1(sender As System.Object, e As System.EventArgs) Handles cmiDelete.Click
        DeleteMultipleRows()
    End Sub


    Private Sub DataGridView1_CellLeave(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        ' sender is used late-bound as the grid, and only the column at index 11 is date-checked
        ' when a cell is left.
        Dim VCol As Integer = sender.currentCell.columnIndex

        Select Case VCol
            Case 11
                DateField(sender)
        End Select
    End Sub

    Private Sub DataGridView1_KeyDown1(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        Dim keyValue As String = e.KeyValue.ToString
        Select Case e.KeyCode

            ' KeyCode 46 is Keys.Delete, which runs the same confirmed multi-row delete as the
            ' context menu.
            Case 46  ' delete row on DEL
                DeleteMultipleRows()

            ' KeyCode 27 is Keys.Escape, which abandons the current row's pending edit on
            ' rdBindingSource.
            Case 27  ' cancel row on esc
                rdBindingSource.CancelEdit()
        End Select
    End Sub

    Private Sub DataGridView1_RowValidated(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowValidated
        'Get current record's row
        Dim currentrow As DataRow = DirectCast(Me.rdBindingSource.Current, DataRowView).Row
        ' The state is read from the bound DataRow rather than the grid row, so only changes
        ' already pushed into the dataset count.
        Dim rd_rwState As DataRowState = DirectCast(Me.rdBindingSource.Current, DataRowView).Row.RowState
        Dim dgcol As Boolean = DirectCast(sender, DataGridView).IsCurrentRowDirty

        ' Only rows in the Modified state are written here. Added rows are saved by RowValidating,
        ' and that handler's AcceptChanges leaves them Unchanged, so they are not written a second
        ' time here.
        Select Case rd_rwState.ToString
            Case "Modified"
                ' Fields passed through MNS, the scheme and the inactive date may be null. The
                ' others are cast directly, so a null in them throws.
                Dim xtbRuleCode As String = currentrow.Item("tbRuleCode")
                Dim xFK_SchemeID As Long? = If(IsDBNull(currentrow.Item("FK_SchemeID")), Nothing, currentrow.Item("FK_SchemeID"))
                Dim xActiveDate As DateTime = currentrow.Item("dActiveDate")
                Dim xInActiveDate As Date? = If(IsDBNull(currentrow.Item("dInActiveDate")), Nothing, currentrow.Item("dInActiveDate"))
                Dim xtbRuleName As String = currentrow.Item("tbRuleName")
                Dim xRulePlan As String = currentrow.Item("tbProvPlan")
                ' MNS turns DBNull into an empty string before these values are passed to the
                ' adapter.
                Dim xserviceCode As String = MNS(currentrow.Item("tbServiceNo"))
                Dim xServiceName As String = MNS(currentrow.Item("tbServiceName"))
                Dim xSubRule As String = MNS(currentrow.Item("tbSubRule"))
                Dim xSubRuleName As String = MNS(currentrow.Item("tbSubRuleName"))
                Dim xId As Integer = currentrow.Item("id")
                Dim xID_Details As Integer = currentrow.Item("ID_Details")

                'Main Rule Header Table
                Me.TblRuleHeaderTableAdapter1.UpdateNew(xtbRuleCode, xtbRuleName, xRulePlan, xActiveDate, xInActiveDate, xFK_SchemeID, xServiceName, xserviceCode, xSubRule, xSubRuleName, xId)

                'Main Rule Detail Table
                Me.TblRuleDetailTableAdapter1.Update(xId, currentrow.Item("tbSchemeBen"), currentrow.Item("tbClaimMax"),
                                                     currentrow.Item("tbItemMax"), currentrow.Item("tbDepMax"),
                                                     currentrow.Item("tbLevyPercentage"), currentrow.Item("tbLevyAmt"),
                                                     currentrow.Item("tbLevyMin"), currentrow.Item("tbLevyMax"),
                                                     currentrow.Item("tbDiscount"), currentrow.Item("tbMedDiscount"),
                                                     currentrow.Item("tbFlagError"), currentrow.Item("tbErrNo"), currentrow.Item("tbFlagMotivation"),
                                                     currentrow.Item("tbFlagProrata"), xID_Details)
            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' New rows are inserted only when the grid row is dirty and has no row or active date error text.
    ''' </summary>
    Private Sub DataGridView1_RowValidating1(sender As System.Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.RowValidating
        ' Handles rows that have not reached the database yet, whether they are typed in or arrive
        ' by paste.
        Dim currentrow As DataRow = DirectCast(Me.rdBindingSource.Current, DataRowView).Row
        Dim rd_rwState As DataRowState = DirectCast(Me.rdBindingSource.Current, DataRowView).Row.RowState
        Dim dgcol As Boolean = DirectCast(sender, DataGridView).IsCurrentRowDirty
        ' A row that is Added or Detached is new to the database.
        If rd_rwState.ToString = "Added" Or rd_rwState = DataRowState.Detached Then
            Dim aa As String = currentrow.ToString
            If dgcol Then
                ' A row with row-level error text, or an error on the active-date cell, is not
                ' saved.
                If DataGridView1.CurrentRow.ErrorText = "" AndAlso DataGridView1.CurrentRow.Cells(DActiveDateDataGridViewTextBoxColumn.Index).ErrorText = "" Then
                    ' Pending edits are committed first, so the values read below are the final
                    ' ones.
                    rdBindingSource.EndEdit()
                    Try
                        Dim xtbRuleCode As String = currentrow.Item("tbRuleCode")
                        Dim xFK_SchemeID As Long? = If(IsDBNull(currentrow.Item("FK_SchemeID")), Nothing, currentrow.Item("FK_SchemeID"))
                        Dim xActiveDate As DateTime = currentrow.Item("dActiveDate")
                        Dim xInActiveDate As Date? = If(IsDBNull(currentrow.Item("dInActiveDate")), Nothing, currentrow.Item("dInActiveDate"))
                        Dim xtbRuleName As String = currentrow.Item("tbRuleName")
                        Dim xRulePlan As String = currentrow.Item("tbProvPlan")
                        Dim xserviceCode As String = MNS(currentrow.Item("tbServiceNo"))
                        Dim xServiceName As String = MNS(currentrow.Item("tbServiceName"))
                        Dim xSubRule As String = MNS(currentrow.Item("tbSubRule"))
                        Dim xSubRuleName As String = MNS(currentrow.Item("tbSubRuleName"))

                        Me.TblRuleHeaderTableAdapter1.Insert(xtbRuleCode, xtbRuleName, xRulePlan, xActiveDate, xInActiveDate, xFK_SchemeID, xServiceName, xserviceCode, xSubRule, xSubRuleName)

                        'Gets last inserted ID. Used as foreign key in child table.
                        Dim xID As Integer = Me.TblRuleHeaderTableAdapter1.GetLastId()
                        'Child table - Main Rule Detail Table
                        Me.TblRuleDetailTableAdapter1.Insert(xID, currentrow.Item("tbSchemeBen"), currentrow.Item("tbClaimMax"),
                                                             currentrow.Item("tbItemMax"), currentrow.Item("tbDepMax"),
                                                             currentrow.Item("tbLevyPercentage"), currentrow.Item("tbLevyAmt"),
                                                             currentrow.Item("tbLevyMin"), currentrow.Item("tbLevyMax"),
                                                             currentrow.Item("tbDiscount"), currentrow.Item("tbMedDiscount"),
                                                             currentrow.Item("tbFlagError"), currentrow.Item("tbErrNo"), currentrow.Item("tbFlagMotivation"),
                                                             currentrow.Item("tbFlagProrata"))

                        ' Marking the row Unchanged stops RowValidated from sending it as a
                        ' modification and stops a later validation from inserting it again.
                        currentrow.AcceptChanges()
                        currentrow.AcceptChanges()
                        MsgBox("Copied record saved")
                    Catch ex As DataException
                        MsgBox("Ooops - " & ex.Message.ToUpper)
                    End Try
                Else
                    ' Validation is not cancelled here, so the user can leave the row, but it
                    ' stays unsaved.
                    MsgBox("Copied record will only be saved once errors has been corrected")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The parameter is untyped Object. DBNull becomes an empty string, and any other value is
    ''' converted with CType.
    ''' </summary>
    Public Shared Function MNS(ByVal s) As String
        If IsDBNull(s) Then
            Return String.Empty
        Else
            Return CType(s, String)
        End If
    End Function

    Private Sub tsmiCancel_Click(sender As System.Object, e As System.EventArgs) Handles tsmiCancel.Click
        Me.Close()
    End Sub

#Region "XX - Editing Functions"

    ''' <summary>
    ''' The control helpers share one pattern: they flag or clear an ErrorProvider message on a
    ''' Control and set xErr to match. Sender must convert to a Control.
    ''' </summary>
    Private Sub MandatoryField(ByVal Sender As Object)
        Dim MySender As Control = Sender
        If Len(Sender.Text) = 0 Then
            ErrorProvider1.SetError(MySender, "Mandatory Field - Can not be blank")
            xErr = "Error"
        Else
            ErrorProvider1.SetError(MySender, "")
            xErr = ""
        End If
    End Sub

    Private Sub NumField(ByVal Sender As Object)

        Dim MySender As Control = Sender
        ' IsNumeric decides the result, so text such as "12.5" passes as well as whole numbers.
        If IsNumeric(Sender.Text) = False Then
            ErrorProvider1.SetError(MySender, "Field must contain numeric digits")
            xErr = "Error"
        Else
            ErrorProvider1.SetError(MySender, "")
            xErr = ""
        End If
    End Sub

    Private Sub LenField(ByVal Sender As Object, ByVal xValLen As Integer)
        Dim MySender As Control = Sender
        ' The check is exclusive of the limit. For example, with xValLen 10, text of 10 characters
        ' passes and text of 11 characters is flagged.
        If Len(Sender.Text) > xValLen Then
            ErrorProvider1.SetError(MySender, "Field Lenght is only " & xValLen & " long.")
            xErr = "Error"
        Else
            ErrorProvider1.SetError(MySender, "")
            xErr = ""
        End If
    End Sub

#End Region

#Region "Support Routines"
    Private Sub DateField(ByVal Sender As Object)
        ' Grid cells are flagged through the cell's ErrorText rather than the ErrorProvider, and
        ' the check uses IsDate on the cell's formatted value.
        If IsDate(Sender.CurrentCell.FormattedValue) = False Then
            DataGridView1.CurrentCell.ErrorText = "Field must be a valid date"
            xErr = "Error"
        Else
            DataGridView1.CurrentCell.ErrorText = ""
            xErr = ""
        End If
    End Sub
#End Region


End Class
