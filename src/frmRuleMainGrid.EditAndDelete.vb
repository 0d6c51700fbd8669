' Edits, saves and deletes rule records shown in DataGridView3, which is bound through
' LstRuleViewBindingSource1 to rows that combine a rule header with one rule detail. Row edits
' pass first through RowValidating, which fills defaults on detached rows and sets the row's
' ErrorText. RowValidated then writes the header, and for added rows the detail as well, through
' the table adapters unless that ErrorText is set. The Y/N text boxes share the form field xErr
' through their Validating handlers, and TabPage1_Validated saves the detail only while xErr is
' empty. Choosing a scheme in bsScheme reloads the rule list for that scheme, and focusing
' DataGridView2 refills the scheme list.
Imports HCPdll
Imports HCPdll.HCP_Enhanced_DAL_Class
Imports iTooth_Enhanced_UI
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Data.SqlClient
Partial Public Class frmRuleMainGrid
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks once for all selected rows. On OK, each row's header is deleted by the id in its first
    ''' cell, then every detail row for that rule is deleted, and only then are the grid rows
    ''' removed.
    ''' </summary>
    Private Sub DeleteMultipleRows()
        Dim result As MsgBoxResult = MsgBox("Are you sure you want to delete the selected record?", MsgBoxStyle.OkCancel, "Delete Record")
        If result = MsgBoxResult.Ok Then
            Dim row As DataGridViewRow
            For Each row In DataGridView3.SelectedRows
                Dim iCount As Integer = DataGridView3.SelectedRows.Count
                DataGridView3.Rows(row.Index).Selected() = True
                Dim rid As Integer = DataGridView3.Rows(row.Index).Cells(0).Value
                TblRuleHeaderTableAdapter1.Delete(rid)
                TblRuleDetailTableAdapter1.DeleteAllforRule(rid)

            Next

            ' Removes from the last selected row down, since each removal drops a row from
            ' SelectedRows and would shift the indexes still to be visited.
            For i As Integer = DataGridView3.SelectedRows.Count - 1 To 0 Step -1
                DataGridView3.Rows.Remove(DataGridView3.SelectedRows(i))
            Next
        Else
            ' On Cancel, pending edits on the current bound item are discarded.
            LstRuleViewBindingSource1.CancelEdit()

        End If
    End Sub
    ''' <summary>
    ''' Runs after RowValidating. Only rows in the Modified or Added state are written, and a
    ''' non-empty ErrorText left by RowValidating blocks the write.
    ''' </summary>
    Private Sub DataGridView3_RowValidated(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.RowValidated
        Dim rowv As DataRow
        Dim iRowstate As DataRowState


        rowv = LstRuleViewBindingSource1.Current.row
        ' The state is captured once here and decides both whether to save and whether to update
        ' or insert.
        iRowstate = LstRuleViewBindingSource1.Current.row.rowstate

        Dim xProceed As Boolean
        xProceed = DataGridView3.isCurrentRowDirty

        If iRowstate.ToString = "Modified" Or iRowstate = DataRowState.Added Then

            Dim xMsg As String = rowv.ToString
            ' For a Modified row, FK_RuleHeaderID is the key passed last to the header Update.
            Dim xInvid As Integer = rowv("FK_RuleHeaderID")
            Dim xRuleid As Integer = rowv("id_RuleDetail")
            Dim SchemeID As Integer
            SchemeID = rowv("FK_SchemeID")

            If Me.DataGridView3.CurrentRow.ErrorText = "" Then

                Me.LstRuleViewBindingSource1.EndEdit()

                If iRowstate.ToString = "Modified" Then

                    Try
                        ' Only a DataException is caught. When one occurs, AcceptChanges is
                        ' skipped, so the row stays Modified.
                        TblRuleHeaderTableAdapter1.Update(rowv("tbruleCode"), rowv("tbRuleName"), rowv("tbProvPlan"), CDate(rowv("dActiveDate")), CDate(rowv("dInActiveDate")), SchemeID, rowv("tbServiceName"), rowv("tBServiceNo"), rowv("tbSubRule"), rowv("tbSubRuleName"), xInvid)
                        rowv.AcceptChanges()
                    Catch ex As DataException
                        MsgBox("Ooops - " & (ex.Message.ToUpper))

                    End Try
                Else

                    Dim row As Object = LstRuleViewBindingSource1.Current.row
                    Dim xErrNo As String = tbFErr.Text
                    Dim xPro As String = tbFPro.Text
                    Dim xMot As String = tbFMot.Text


                    ' An added row creates a header and then its detail. The detail takes
                    ' FK_RuleHeaderID from the row and its three flags from tbFErr, tbFMot and
                    ' tbFPro in upper case, so "y" is stored as "Y".
                    TblRuleHeaderTableAdapter1.Insert(rowv("tbruleCode"), rowv("tbRuleName"), rowv("tbProvPlan"), CDate(rowv("dActiveDate")), CDate(rowv("dInActiveDate")), SchemeID, rowv("tbServiceName"), rowv("tBServiceNo"), rowv("tbSubRule"), rowv("tbSubRuleName"))

                    TblRuleDetailTableAdapter1.Insert(row("FK_RuleHeaderID"), row("tbSchemeBen"), row("tbClaimMax"), row("tbItemMax"), row("tbDepMax"), row("tbLevyPercentage"), row("tbLevyAmt"), row("tbLevyMin"), row("tbLevyMax"), row("tbDiscount"), row("tbMedDiscount"), UCase(xErrNo), row("tbErrNo"), UCase(xMot), UCase(xPro))
                    ' Marks the row Unchanged so the next validation does not insert it again.
                    rowv.AcceptChanges()
                End If

            Else
                MsgBox("Copied record will only be saved once errors has been corrected")

            End If
        End If
    End Sub

    ''' <summary>
    ''' ResetCurrentItem makes the controls on the tab reread the current rule row each time the tab
    ''' is entered.
    ''' </summary>
    Private Sub TabPage1_Enter(sender As Object, e As System.EventArgs) Handles TabPage1.Enter
        Me.LstRuleViewBindingSource1.ResetCurrentItem()
    End Sub

    ''' <summary>
    ''' Saves the detail part of the current row, keyed by its id, when focus leaves the tab. The
    ''' flag boxes' Validating handlers must have left xErr empty; otherwise pending edits are
    ''' cancelled instead.
    ''' </summary>
    Private Sub TabPage1_Validated(sender As Object, e As System.EventArgs) Handles TabPage1.Validated
        Dim row As Object = LstRuleViewBindingSource1.Current.row
        Dim xStatus As DataRowState = LstRuleViewBindingSource1.Current.row.rowstate
        Dim xId As Integer = row.item("id")
        Dim xInv As Integer = row.item("FK_RuleHeaderID")
        If xErr = "" Then
            Dim xErrNo As String = tbFErr.Text
            Dim xPro As String = tbFPro.Text
            Dim xMot As String = tbFMot.Text

            Me.LstRuleViewBindingSource1.EndEdit()

            Try
                ' The three flags come from the text boxes rather than the row and are upper-cased
                ' before saving.
                Me.TblRuleDetailTableAdapter1.Update(row.item("FK_RuleHeaderID"), row.item("tbSchemeBen"), row.item("tbClaimMax"), _
                                                      row.item("tbItemMax"), row.item("tbDepMax"), row.item("tbLevyPercentage"), _
                                                      row.item("tbLevyAmt"), row.item("tbLevyMin"), row.item("tbLevyMax"), _
                                                       row.item("tbDiscount"), row.item("tbMedDiscount"), UCase(xErrNo), row.item("tbErrNo"), UCase(xMot), UCase(xPro), row.item("id"))

                ' AcceptChanges marks the row Unchanged so RowValidated does not write it again as
                ' a Modified row.
                row.AcceptChanges()
            Catch ex As DataException
                MsgBox("Ooops - " & (ex.Message.ToUpper))
            End Try

        Else
            MsgBox("Records has errors - Can not be saved")
            LstRuleViewBindingSource1.CancelEdit()
        End If

    End Sub

    ''' <summary>
    ''' CheckYN decides the result. e.Cancel is never set, so focus can leave the box while its
    ''' error shows, and only xErr stops the save.
    ''' </summary>
    Private Sub tbFErr_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles tbFErr.Validating
        Dim fld As Control = CType(sender, Control)
        If HCPdll.ValidationFunctions.CheckYN(fld.Text) = ValidationFunctions.iValidation.MandatoryCharacters Then
            ErrorProvider1.SetError(fld, "Mandatory Field - Values allowed are only Y or N")

            xErr = "Error"

        Else
            ' xErr is rebuilt from all three flags, so an error left on another flag still stops
            ' the save.
            ErrorProvider1.SetError(fld, "")
            xErr = ErrorProvider1.GetError(tbFErr) & ErrorProvider1.GetError(tbFMot) & ErrorProvider1.GetError(tbFPro)
        End If
    End Sub

    ''' <summary>
    ''' Same rule as tbFErr_Validating, applied to tbFMot.
    ''' </summary>
    Private Sub tbFMot_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles tbFMot.Validating
        Dim fld As Control = CType(sender, Control)
        If HCPdll.ValidationFunctions.CheckYN(fld.Text) = ValidationFunctions.iValidation.MandatoryCharacters Then
            ErrorProvider1.SetError(fld, "Mandatory Field - Values allowed are only Y or N")

            xErr = "Error"

        Else
            ErrorProvider1.SetError(fld, "")
            xErr = ErrorProvider1.GetError(tbFErr) & ErrorProvider1.GetError(tbFMot) & ErrorProvider1.GetError(tbFPro)
        End If
    End Sub

    ''' <summary>
    ''' Same rule as tbFErr_Validating, applied to tbFPro.
    ''' </summary>
    Private Sub tbFPro_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles tbFPro.Validating
        Dim fld As Control = CType(sender, Control)
        If HCPdll.ValidationFunctions.CheckYN(fld.Text) = ValidationFunctions.iValidation.MandatoryCharacters Then
            ErrorProvider1.SetError(fld, "Mandatory Field - Values allowed are only Y or N")

            xErr = "Error"

        Else
            ErrorProvider1.SetError(fld, "")
            xErr = ErrorProvider1.GetError(tbFErr) & ErrorProvider1.GetError(tbFMot) & ErrorProvider1.GetError(tbFPro)
        End If
    End Sub

    ''' <summary>
    ''' Runs before RowValidated. The ErrorText it sets on the row is the check RowValidated uses to
    ''' allow or refuse the save.
    ''' </summary>
    Private Sub DataGridView3_RowValidating(ByVal sender As Object, _
   ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) _
   Handles DataGridView3.RowValidating

        Dim xRow As Integer = DataGridView3.CurrentRow.Index
        Dim rowv As DataRow
        Dim iRowstate As DataRowState


        rowv = LstRuleViewBindingSource1.Current.row
        iRowstate = LstRuleViewBindingSource1.Current.row.rowstate

        ' A detached row is not yet in the table. It gets the current scheme's id, a header id
        ' copied from FK_RuleHeaderID, and the two dates from the pickers.
        If iRowstate = DataRowState.Detached Then
            Dim xRule As Integer = rowv("ID_RuleDetail")
            Dim xScheme As Integer = bsScheme.Current("id")
            rowv("FK_SchemeID") = xScheme
            rowv("ID_RuleHeader") = rowv("FK_RuleHeaderID")
            rowv("dActiveDate") = DActiveDateDateTimePicker.Value
            rowv("dInActiveDate") = DInActiveDateDateTimePicker.Value
        End If

        ' The formatted value of the fourth cell is passed to MandatoryField. Any result above
        ' zero marks the row "Duplicate Record" and shows row errors, while zero or less clears
        ' the mark.
        Dim x1 As Integer = ValidationFunctions.MandatoryField(DataGridView3.Rows.Item(xRow).Cells(3).FormattedValue)
        If x1 > 0 Then
            DataGridView3.Rows(xRow).ErrorText = "Duplicate Record"
            DataGridView3.ShowRowErrors = True
        Else
            DataGridView3.Rows(xRow).ErrorText = ""
        End If
    End Sub

    ''' <summary>
    ''' Opens frmAddRule without waiting for it to close, and this grid is not reloaded here.
    ''' </summary>
    Private Sub ts_Add_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ts_Add.Click

        Dim vForm As New frmAddRule()
        vForm.Show()

    End Sub

    ''' <summary>
    ''' Reloads lstRuleView with only the selected scheme's rules. With no current scheme, the list
    ''' is left as it is.
    ''' </summary>
    Private Sub bsScheme_CurrentItemChanged(sender As Object, e As System.EventArgs) Handles bsScheme.CurrentItemChanged
        If bsScheme.Current Is Nothing Then
            Exit Sub
        Else

            Dim dr As DataRow = bsScheme.Current.row
            Dim XScheme As String
            'Grab ID and assign to a string

            XScheme = dr("id")
            ' The id was held in a String and is converted back with CLng for FillByScheme.
            LstRuleViewTableAdapter.FillByScheme(DsRules.lstRuleView, CLng(XScheme))

        End If


    End Sub

    ''' <summary>
    ''' Commits any pending edit on the lstSchemes binding before refilling. A failed fill is
    ''' reported with the full exception text, and the grid is still redrawn.
    ''' </summary>
    Private Sub RefreshScheme()

        Dim BindingManager As BindingManagerBase = CType(BindingContext(bsScheme.DataSource, "lstSchemes"), BindingManagerBase)
        BindingManager.EndCurrentEdit()

        Try

            LstSchemesTableAdapter.Fill(DsRules.lstSchemes)

        Catch ex As Exception

            MsgBox(ex.ToString)
        End Try
        DataGridView2.Refresh()

    End Sub

    ''' <summary>
    ''' Each time DataGridView2 gains focus, the scheme list is refilled through
    ''' LstSchemesTableAdapter.
    ''' </summary>
    Private Sub DataGridView2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.GotFocus
        RefreshScheme()
    End Sub
End Class
