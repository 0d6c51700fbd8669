Partial Class frmMember

    ''' <summary>
    ''' Fills the claims tab for the member: the warehouse claims when CheckBox2 is ticked,
    ''' otherwise the member's own claims. Duplicate hiding stays while CheckBox1 is ticked.
    ''' </summary>
    Private Sub TabPage5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.Enter
        ' CheckBox2 picks the source, and the two branches bind differently. The warehouse table
        ' is set as the source itself. The member's own claims go through the dataset, with the
        ' table name given as the data member. Both loads are keyed on the member number text, not
        ' the id.
        If CheckBox2.Checked Then
            Warehouse_MemberDetailsTableAdapter1.Fill(DsClaims.Warehouse_MemberDetails, TMemNumberTextBox.Text)
            MyClaimHeaderDtlsBindingSource.DataSource = DsClaims.Warehouse_MemberDetails
        Else
            My_ClaimHeaderDtlsTableAdapter1.Fill(DsClaims.My_ClaimHeaderDtls, TMemNumberTextBox.Text)
            MyClaimHeaderDtlsBindingSource.DataSource = DsClaims
            MyClaimHeaderDtlsBindingSource.DataMember = "My_ClaimHeaderDtls"
        End If
        ' Assigning the filter replaces any tariff or tooth filter left by Button5 with the
        ' duplicate test alone. Rows whose bErr is not null are the flagged lines that
        ' DataGridView3_CellPainting paints pink.
        If CheckBox1.Checked Then MyClaimHeaderDtlsBindingSource.Filter = "bErr is null"
        ' xDrawLine goes back to 0 here, as in every handler that reloads or refilters the claim
        ' grid.
        xDrawLine = 0
        ' CheckBox2_CheckedChanged shows the wait cursor before calling this handler, and this
        ' line restores the normal cursor.
        Cursor = Cursors.Default
    End Sub

    ''' <summary>True while the member and the dependants are open for editing (add or edit).</summary>
    Private xEdit As Boolean

    ''' <summary>The mode comes from the caption the opener sets.</summary>
    Private Sub frmMember_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Under Mono the bound boxes of a second MDI child never meet their BindingSource: a fresh context reaches them.
        Me.BindingContext = New BindingContext
        ' Only the direct children of TabPage1 get the new context. Controls nested deeper take
        ' the context of their parent unless one is set on them.
        For Each c As Control In TabPage1.Controls
            c.BindingContext = Me.BindingContext
        Next
        ' Mono drops a BindingSource's relation member set while its parent source initialises (the grid binds again below).
        bsDGV1.DataMember = "tblMemDetails_tblMemScheme"
        ' Constraint checks stay off, so member rows with temporary negative ids and their
        ' dependants can be added before anything is saved. The save's error path turns them off
        ' again.
        DsMember.EnforceConstraints = False
        ' New member rows get ids -1, -2, -3 and so on, which cannot clash with the positive ids
        ' read from the database. The save later copies each real id into that member's
        ' dependants.
        DsMember.tblMemScheme.idColumn.AutoIncrementSeed = -1
        DsMember.tblMemScheme.idColumn.AutoIncrementStep = -1
        ' A new member starts as "A", which CurrentChanged shows as "Active".
        DsMember.tblMemScheme.tStatusColumn.DefaultValue = "A"
        ' Adding and deleting are done here (Delete asks first), not by the navigator.
        TblMemSchemeBindingNavigator.AddNewItem = Nothing
        TblMemSchemeBindingNavigator.DeleteItem = Nothing
        TblValueListTableAdapter.Fill(DsMember.tblValueList)
        ' Both combo columns read the same value list, each through its own DataView filtered on
        ' tDescriptor and sorted by id. For example, tMemType lists only the rows where
        ' tDescriptor = 'MemType', shows their tValue and stores their tDes1.
        For Each c As DataGridViewComboBoxColumn In {tMemType, TMarStatusDataGridViewTextBoxColumn}
            c.DataSource = New DataView(DsMember.tblValueList, "tDescriptor = '" & If(c Is tMemType, "MemType", "MarStatus") & "'", "id", DataViewRowState.CurrentRows)
            c.DisplayMember = "tValue"
            c.ValueMember = "tDes1"
        Next
        ' A caption that matches none of the three cases loads no member rows and never calls
        ' SetEdit.
        Select Case Me.Text
            Case "Add New Member"
                AddMember()
            Case "View member records for selected Scheme"
                ' xSchemeID is read here but is never set anywhere in these files.
                TblMemSchemeTableAdapter1.FillWithScheme(DsMember.tblMemScheme, xSchemeID)
                SetEdit(False)
            Case "View Specific member records"
                TblMemSchemeTableAdapter1.FillByMemberNo(DsMember.tblMemScheme, xMemberNo)
                SetEdit(False)
        End Select
        G.Bind(dgv1, bsDGV1.DataSource)
    End Sub

    ''' <summary>
    ''' xEdit, set here, also gates the Validating handlers, the scheme picker, dgv1_Enter and the
    ''' prompt on closing. The two id boxes stay read-only in both modes because their values come
    ''' from the rows, not from typing.
    ''' </summary>
    Private Sub SetEdit(ByVal xOn As Boolean)
        xEdit = xOn
        If xOn Then RenvaTro_Class.SetAllforEdit(TabPage1) Else RenvaTro_Class.SetAllReadOnly(TabPage1)
        Id_MainMember.ReadOnly = True
        IdTextBox.ReadOnly = True
        ' dgv1_RowValidating checks this ReadOnly flag and skips the required-field check while
        ' viewing.
        dgv1.ReadOnly = Not xOn
        dgv1.AllowUserToAddRows = xOn
    End Sub

    ''' <summary>A new member row, shown (under Mono AddNew leaves the position where it was) and open for editing.</summary>
    Private Sub AddMember()
        TblMemSchemeBindingSource.AddNew()
        ' For example, on an empty table Count becomes 1 after AddNew, so Position is set to 0,
        ' the new row.
        TblMemSchemeBindingSource.Position = TblMemSchemeBindingSource.Count - 1
        SetEdit(True)
    End Sub

    ''' <summary>Commits the member and dependant rows being typed (under Mono EndEdit leaves added rows open).</summary>
    Private Sub CommitMember()
        ' The grid is committed first so that the cell being typed reaches its bound row before
        ' the sources commit.
        dgv1.EndEdit()
        ' The member source is committed before the dependants source, so the parent row is final
        ' before its children are.
        For Each b As BindingSource In {TblMemSchemeBindingSource, bsDGV1}
            b.EndEdit()
            ' The loop walks a copy of the list, so ending edits that change the view's list
            ' cannot disturb it.
            For Each v As DataRowView In b.List.Cast(Of DataRowView).ToList
                If v.IsNew OrElse v.IsEdit Then v.EndEdit()
            Next
        Next
    End Sub

    ''' <summary>Each member: dependants, status, scheme, the globals the other screens read, and the open tab.</summary>
    Private Sub TblMemSchemeBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblMemSchemeBindingSource.CurrentChanged
        ' When the list is empty there is no current row, and the globals keep the previous
        ' member's values.
        Dim v As DataRowView = TryCast(TblMemSchemeBindingSource.Current, DataRowView)
        If v Is Nothing Then Return
        xMemberID = MNS(v("id"))
        xMemberNo = MNS(v("tMemNumber"))
        ' A member with no scheme gives an empty Long? rather than 0. SchemeOK refuses to save
        ' such a row.
        xMem_SchemeID = If(IsDBNull(v("FK_SchemeID")), CType(Nothing, Long?), CLng(v("FK_SchemeID")))
        ' Any status other than "A", including null, shows as Inactive.
        Label7.Text = If(MNS(v("tStatus")) = "A", "Active", "Inactive")
        tbDisplayScheme.Text = ""
        If xMem_SchemeID.HasValue Then
            Dim t As DataTable = TblSchemeTableTableAdapter1.GetDataBy1(xMem_SchemeID.Value)
            ' If the lookup returns no row, the scheme display stays blank.
            If t.Rows.Count > 0 Then tbDisplayScheme.Text = MNS(t.Rows(0)("tPickList"))
        End If
        ' The picker shows the member's scheme as text even before its list is loaded on first
        ' entry.
        TDes1ComboBox.Text = tbDisplayScheme.Text
        ' A new row has only a temporary negative id, so there are no stored dependants to fetch
        ' and the open tab is not reloaded.
        If v.IsNew OrElse v.Row.RowState = DataRowState.Added Then Return
        ' Merged, so dependants typed for another member and not yet saved stay.
        DsMember.tblMemDetails.Merge(TblMemDetailsTableAdapter1.GetDataBy1(CLng(v("id"))), True)
        RefreshTab()
    End Sub

    Private Sub RefreshTab()
        ' Index 0 and index 1 have no loader. Indexes 2 to 5 map to TabPage3 to TabPage6, each
        ' called with no sender or event arguments.
        Select Case TabControl1.SelectedIndex
            Case 2 : TabPage3_Enter(Nothing, Nothing)
            Case 3 : TabPage4_Enter(Nothing, Nothing)
            Case 4 : TabPage5_Enter(Nothing, Nothing)
            Case 5 : TabPage6_Enter(Nothing, Nothing)
        End Select
    End Sub

    Private Sub BindingNaviatorEditItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNaviatorEditItem.Click
        ' Edit only unlocks the controls. No row is changed until Save.
        If TblMemSchemeBindingSource.Current IsNot Nothing Then SetEdit(True)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        AddMember()
        ' The view switches to the details tab so the new row's fields can be typed straight away.
        TabControl1.SelectedTab = TabPage1
        TMM_SurnameTextBox.Focus()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim v As DataRowView = TryCast(TblMemSchemeBindingSource.Current, DataRowView)
        ' If there is no current row, the handler returns without asking. Any answer other than
        ' Yes also returns.
        If v Is Nothing OrElse MsgBox("Delete member " & TMemNumberTextBox.Text & " and the dependants?", MsgBoxStyle.YesNo, "iTooth Messages") <> MsgBoxResult.Yes Then Return
        ' The dependants are handled before the member row is removed, while GetChildRows can
        ' still reach them through the relation.
        For Each d As DataRow In v.Row.GetChildRows("tblMemDetails_tblMemScheme")
            ' Only dependants already stored are deleted in the database, one call per id. Rows
            ' added but never saved exist only in the table.
            If d.RowState <> DataRowState.Added Then TblMemDetailsTableAdapter1.DeleteMember(CLng(d("id")))
            ' Rows.Remove drops the row without marking it deleted, so a later dependants update
            ' sends no second delete for it.
            DsMember.tblMemDetails.Rows.Remove(d)
        Next
        TblMemSchemeBindingSource.RemoveCurrent()
        ' Only the member table is sent. A member row that was never saved vanishes on removal, so
        ' nothing is sent for it.
        TblMemSchemeTableAdapter1.Update(DsMember.tblMemScheme)
    End Sub

    Private Sub TblMemSchemeBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblMemSchemeBindingNavigatorSaveItem.Click
        ' ValidateChildren fails only if some Validating handler cancels. The two here only set
        ' error marks, so the checks after CommitMember decide.
        If Not Me.ValidateChildren() Then Return
        CommitMember()
        ' The checks run after the commit because SchemeOK reads FK_SchemeID from the row, not
        ' from the picker.
        If Not MemNumberOK() OrElse Not SchemeOK() Then Return
        Try
            ' The relation has no cascade here: new dependants take their member's identity after its insert.
            Dim xNew = DsMember.tblMemScheme.Where(Function(r) r.RowState = DataRowState.Added).ToDictionary(Function(r) r, Function(r) r.GetChildRows("tblMemDetails_tblMemScheme"))
            TblMemSchemeTableAdapter1.Update(DsMember.tblMemScheme)
            For Each p In xNew
                For Each d As DataRow In p.Value
                    d("FK_MemberID") = p.Key("id")
                Next
            Next
            ' Dependants are sent after the members, so every FK_MemberID refers to a member row
            ' that is already stored.
            TblMemDetailsTableAdapter1.Update(DsMember.tblMemDetails)
            SetEdit(False)
            ' Passing False refreshes the bound values only, not the schema.
            TblMemSchemeBindingSource.ResetBindings(False)
            MsgBox("Member " & TMemNumberTextBox.Text & " saved", , "iTooth Messages")
        Catch ex As Exception
            ' On failure SetEdit is not called, so the form stays in edit mode and FormClosing
            ' keeps the window open. Constraints are set back to off whatever state the error
            ' report leaves them in.
            RenvaTro_Class.GetDataSetErros(DsMember)
            DsMember.EnforceConstraints = False
            MsgBox("Error encountered when saving - See reasons below : " & vbCrLf & ex.Message, , "iTooth Messages")
        End Try
    End Sub

    ''' <summary>The member number is required and belongs to no other member.</summary>
    Private Function MemNumberOK() As Boolean
        Dim xNo As String = Trim(TMemNumberTextBox.Text), xErr As String = ""
        If xNo = "" Then
            xErr = "Must enter a valid member number"
        ElseIf TblMemSchemeTableAdapter1.GetDataBy2(xNo).Any(Function(r) CStr(r("id")) <> Id_MainMember.Text) Then
            xErr = "Member number " & xNo & " already exists"
        End If
        ' An empty message clears the mark.
        ErrorProvider1.SetError(TMemNumberTextBox, xErr)
        Return xErr = ""
    End Function

    Private Function SchemeOK() As Boolean
        Dim v As DataRowView = TryCast(TblMemSchemeBindingSource.Current, DataRowView)
        ' No current row counts as passing.
        Dim xOK As Boolean = v Is Nothing OrElse Not IsDBNull(v("FK_SchemeID"))
        ErrorProvider1.SetError(TDes1ComboBox, If(xOK, "", "Must select a scheme"))
        Return xOK
    End Function

    ''' <summary>Marks the box and does not hold the focus: under Mono closing the window validates every box. Save refuses.</summary>
    Private Sub TMemNumberTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TMemNumberTextBox.Validating
        If xEdit Then MemNumberOK()
    End Sub

    Private Sub TDes1ComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TDes1ComboBox.Validating
        If xEdit Then SchemeOK()
    End Sub

    ''' <summary>The active schemes, as the scheme picker lists them.</summary>
    Private Sub TDes1ComboBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDes1ComboBox.Enter
        ' The scheme list is loaded only on the first entry. Later entries reuse it.
        If TDes1ComboBox.DataSource IsNot Nothing Then Return
        TblSchemeTableTableAdapter1.FillByScheme(DsMember.tblSchemeTable)
        TDes1ComboBox.DataSource = DsMember.tblSchemeTable
        TDes1ComboBox.DisplayMember = "tPickList"
        TDes1ComboBox.ValueMember = "id"
        ' Setting the data source can select the first item, so the member's scheme text is put
        ' back.
        TDes1ComboBox.Text = tbDisplayScheme.Text
    End Sub

    Private Sub TDes1ComboBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDes1ComboBox.SelectionChangeCommitted
        Dim v As DataRowView = TryCast(TblMemSchemeBindingSource.Current, DataRowView)
        ' This event follows user choices only, and it does nothing outside edit mode.
        If Not xEdit OrElse v Is Nothing OrElse TDes1ComboBox.SelectedValue Is Nothing Then Return
        ' The id is written straight into the row and mirrored into IdTextBox. frmMember_Activated
        ' reads IdTextBox back into xMem_SchemeID.
        v("FK_SchemeID") = TDes1ComboBox.SelectedValue
        IdTextBox.Text = CStr(TDes1ComboBox.SelectedValue)
        tbDisplayScheme.Text = TDes1ComboBox.Text
        xMem_SchemeID = CLng(TDes1ComboBox.SelectedValue)
        ErrorProvider1.SetError(TDes1ComboBox, "")
    End Sub

    ''' <summary>New dependants attach to a committed member row, whose dependants the grid is bound to again (Mono links its columns only then).</summary>
    Private Sub dgv1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv1.Enter
        If Not xEdit OrElse TblMemSchemeBindingSource.Current Is Nothing Then Return
        ' Committing first makes the member a finished row in the table, so dependant rows added
        ' in the grid link to it through the relation.
        CommitMember()
        G.Bind(dgv1, bsDGV1.DataSource)
    End Sub

    Private Sub dgv1_RowValidating(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles dgv1.RowValidating
        Dim xRow As DataGridViewRow = dgv1.Rows(e.RowIndex)
        ' View mode and the grid's empty new-row placeholder are not checked.
        If dgv1.ReadOnly OrElse xRow.IsNewRow Then Return
        ' For example, if the date of birth and one other required column are blank, their header
        ' texts are joined into "Required: ...". Cancelling then keeps the focus on that row.
        errArr = (From c In New DataGridViewColumn() {NDepIdDataGridViewTextBoxColumn, tMemType, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn4, dDOB}
                  Where Trim(MNS(xRow.Cells(c.Index).Value)) = "" Select c.HeaderText).ToArray
        xErrField = String.Join(", ", errArr)
        xRow.ErrorText = If(errArr.Length = 0, "", "Required: " & xErrField)
        e.Cancel = errArr.Length > 0
    End Sub

    ''' <summary>A value the column can't take (not in the list, not a date) marks the row instead of the grid's dialog.</summary>
    Private Sub dgv1_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles dgv1.DataError
        e.ThrowException = False
        ' An error on a header row, index -1, marks nothing. The message stays until
        ' dgv1_RowValidating next rewrites that row's ErrorText.
        If e.RowIndex >= 0 Then dgv1.Rows(e.RowIndex).ErrorText = e.Exception.Message
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Each click opens a new notes window and replaces the reference. Only the latest window
        ' is closed in FormClosing.
        frmNotes = New frmNotes With {.Tag = "Member " & TMemNumberTextBox.Text}
        frmNotes.Show()
    End Sub

    ''' <summary>Finds a member of the same scheme.</summary>
    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        Using xForm As New frmFindMember
            ' The chosen member is read from the global xMemberID once the dialog closes. A cancel
            ' or an empty value leaves the position unchanged.
            If xForm.ShowDialog() <> Windows.Forms.DialogResult.OK OrElse String.IsNullOrEmpty(xMemberID) Then Return
        End Using
        Dim xID As Long = CLng(xMemberID)
        ' Find returns -1 when the member is not in the list, and only then is its row merged in
        ' from the database.
        If TblMemSchemeBindingSource.Find("id", xID) < 0 Then DsMember.tblMemScheme.Merge(TblMemSchemeTableAdapter1.GetDataBy1(xID), True)
        TblMemSchemeBindingSource.Position = TblMemSchemeBindingSource.Find("id", xID)
    End Sub

    Private Sub TabPage3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        xMemberID = Id_MainMember.Text
        ' Val turns blank or non-numeric text into 0. Button1 stays off for 0 and for the negative
        ' ids of unsaved members.
        TblMemOrthodonticsTableAdapter1.FillByMember(DsMember.tblMemOrthodontics, CLng(Val(Id_MainMember.Text)))
        DataGridView1.Visible = DsMember.tblMemOrthodontics.Rows.Count > 0
        Label5.Visible = Not DataGridView1.Visible
        Button1.Enabled = Val(Id_MainMember.Text) > 0
    End Sub

    ''' <summary>The grid's cells are editable: what was changed is saved on leaving the tab.</summary>
    Private Sub TabPage3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Leave
        Try
            ' The pending cell edit is committed so the update sees it.
            TblMemOrthodonticsBindingSource.EndEdit()
            TblMemOrthodonticsTableAdapter1.Update(DsMember.tblMemOrthodontics)
        Catch ex As Exception
            MsgBox("Error encountered when saving - See reasons below : " & vbCrLf & ex.Message, , "iTooth Messages")
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' xMemberID is refreshed before the dialog, and the tab reloads afterwards to show any
        ' record added.
        xMemberID = Id_MainMember.Text
        Using xForm As New frmMemOrthoAdd
            xForm.ShowDialog()
        End Using
        TabPage3_Enter(sender, e)
    End Sub

    ''' <summary>Opens the orthodontic record in view mode, its fields locked until Edit.</summary>
    Private Sub DataGridView1_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles DataGridView1.RowHeaderMouseDoubleClick
        Dim r As DataRow = CType(DataGridView1.Rows(e.RowIndex).DataBoundItem, DataRowView).Row
        xMemberID = Id_MainMember.Text
        ' The practice number passed on is the last '|'-separated part of the lookup result. When
        ' there is no '|', the whole result is used.
        frmMemOrthoAdd.ShowRecord(r, RenvaTro_Class.bdQuickFind(My.Settings.conRENVATRO, "id", MNS(r("FK_MHCPID")), "tblMHCP", , , "nPracNo").Split("|"c).Last)
        TabPage3_Enter(sender, e)
    End Sub

    Private Sub TabPage4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.Enter
        ' Val gives 0 for a blank or unsaved member, which loads no rows.
        LstAuthorityDetailsTableAdapter.FillByMemberID(DsMember.lstAuthorityDetails, CLng(Val(Id_MainMember.Text)))
        DataGridView2.Visible = DsMember.lstAuthorityDetails.Rows.Count > 0
        Label6.Visible = Not DataGridView2.Visible
        ' The line detail stays hidden until a pre-authorisation row is double-clicked.
        RichTextBox2.Visible = False
    End Sub

    ''' <summary>The pre-authorisation screen for this member; the tab shows the new PA when the member window is active again.</summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim xForm As New iTooth_PreAuth.AppMainForm With {.MdiParent = Me.MdiParent, .MemberNo = TMemNumberTextBox.Text}
        xForm.Show()
    End Sub

    ''' <summary>The lines of the chosen pre-authorisation.</summary>
    Private Sub DataGridView2_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles DataGridView2.RowHeaderMouseDoubleClick
        Dim da As New SqlClient.SqlDataAdapter("SELECT nLineNo, tDepName, dServIn, tTariffCode, tToothNo, nUnits, tLineAmt, Expr4 FROM lstAuthorityDetails WHERE PA_Number = @PA_Number ORDER BY nLineNo", My.Settings.conRENVATRO)
        ' The PA number from the clicked row goes in as a parameter, not as text joined into the
        ' query.
        da.SelectCommand.Parameters.AddWithValue("@PA_Number", DataGridView2.Rows(e.RowIndex).Cells(PA_Number.Index).Value)
        Dim t As New DataTable
        da.Fill(t)
        ' For example, the result is "PA 123" on the first line, then one line per detail row with
        ' its column values joined by two spaces.
        RichTextBox2.Text = "PA " & CStr(DataGridView2.Rows(e.RowIndex).Cells(PA_Number.Index).Value) & vbLf &
            String.Join(vbLf, t.Rows.Cast(Of DataRow).Select(Function(r) String.Join("  ", r.ItemArray.Select(Function(x) MNS(x)))))
        RichTextBox2.Visible = True
    End Sub

    ''' <summary>Opens the claim in the claim viewer.</summary>
    Private Sub DataGridView3_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles DataGridView3.RowHeaderMouseDoubleClick
        ' The claim id is placed both in the global ClaimVariables.xClaimID and in the viewer's
        ' Tag before the viewer opens.
        ClaimVariables.xClaimID = CInt(DataGridView3.Rows(e.RowIndex).Cells(FK_HeaderID.Index).Value)
        Dim xForm As New da_itoothproject_Claims.frmClaimViewer With {.MdiParent = Me.MdiParent, .Text = "Claim Viewer", .Tag = ClaimVariables.xClaimID}
        xForm.Show()
    End Sub

    ''' <summary>Lines with an error flag (possible duplicates) in pink; a border where a claim's lines begin.</summary>
    Private Sub DataGridView3_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles DataGridView3.CellPainting
        ' Header cells, with index -1, are left to the default painting.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
        Dim xRows As DataGridViewRowCollection = DataGridView3.Rows
        If Not IsDBNull(xRows(e.RowIndex).Cells(bErr.Index).Value) Then e.CellStyle.BackColor = Color.Pink
        ' The border goes where FK_HeaderID differs from the row above, and the first row never
        ' gets one. For example, headers 10, 10, 11 put a border on the third row. Claims are
        ' marked this way only while the grid's order keeps each claim's lines together.
        If e.RowIndex > 0 AndAlso Not Equals(xRows(e.RowIndex).Cells(FK_HeaderID.Index).Value, xRows(e.RowIndex - 1).Cells(FK_HeaderID.Index).Value) Then DrawOldClaimBorder(sender, e)
    End Sub

    ''' <summary>Claim history of the dependant chosen on the Details tab, marked on the chart.</summary>
    Private Sub TabPage6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage6.Enter
        ' With no current dependant, or a non-numeric number, the dependant number is 0.
        Dim xDep As Short = If(dgv1.CurrentRow Is Nothing, 0S, CShort(Val(MNS(dgv1.CurrentRow.Cells(NDepIdDataGridViewTextBoxColumn.Index).Value))))
        LstClaimPatientHistoryTableAdapter.FillByPatient(DsMember.lstClaimPatientHistory, TMemNumberTextBox.Text, xDep)
        ' The warehouse claims are loaded as well, so that Button6 can show them in DataGridView4.
        Warehouse_MemberDetailsTableAdapter1.Fill(DsClaims.Warehouse_MemberDetails, TMemNumberTextBox.Text)
        ' Every tooth is reset to white with no border first, so the previous member's marks do
        ' not remain.
        For Each t As Object In TeethDiagram2.Controls
            t.toothIconColor = "White" : t.ToothIconBorder = ""
        Next
        For Each r As dsMember.lstClaimPatientHistoryRow In DsMember.lstClaimPatientHistory
            ' tToothNo may list several teeth. For example, "18, 21" marks Tooth18 and Tooth21
            ' after trimming. A later row for the same tooth overwrites the colour set by an
            ' earlier one.
            For Each xTooth As String In MNS(r("tToothNo")).Split(","c)
                MarkTooth(xTooth.Trim, MNS(r("Type_Procedure")))
            Next
        Next
        ' The chart shows the chosen dependant's two name columns, or the member's surname when no
        ' dependant row is current.
        TeethDiagram2.PatName = If(dgv1.CurrentRow Is Nothing, TMM_SurnameTextBox.Text, MNS(dgv1.CurrentRow.Cells(DataGridViewTextBoxColumn4.Index).Value) & " " & MNS(dgv1.CurrentRow.Cells(DataGridViewTextBoxColumn3.Index).Value))
    End Sub

    ''' <summary>Several member windows may be open: this one's member goes back into the globals.</summary>
    Private Sub frmMember_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' With no current member, the globals left by another window stay as they are.
        If TblMemSchemeBindingSource.Current Is Nothing Then Return
        xMemberID = Id_MainMember.Text
        xMemberNo = TMemNumberTextBox.Text
        ' Blank or non-numeric scheme text gives no scheme id.
        xMem_SchemeID = If(IsNumeric(IdTextBox.Text), CLng(IdTextBox.Text), CType(Nothing, Long?))
        RefreshTab()
    End Sub

    Private Sub frmMember_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If xEdit Then
            Select Case MsgBox("Save the changes to this member?", MsgBoxStyle.YesNoCancel, "iTooth Messages")
                Case MsgBoxResult.Yes
                    TblMemSchemeBindingNavigatorSaveItem_Click(sender, e)
                    ' A successful save calls SetEdit(False), so the window closes. A failed check
                    ' or an exception leaves xEdit True and keeps the window open.
                    e.Cancel = xEdit
                Case MsgBoxResult.Cancel
                    e.Cancel = True
            End Select
        End If
        ' The notes window is closed only when the member window is really closing.
        If Not e.Cancel AndAlso frmNotes IsNot Nothing AndAlso Not frmNotes.IsDisposed Then frmNotes.Close()
    End Sub

End Class
