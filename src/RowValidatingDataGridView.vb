Imports System.Reflection

''' <summary>
''' A DataGridView that raises RowValidating and RowValidated on Mono, whose DataGridView raises neither and
''' reports no dirty row: leaving a changed row, for another row or out of the grid, raises RowValidating
''' (Cancel keeps the row on a move), with IsCurrentRowDirty telling whether a cell of it changed, commits the
''' row to its list and raises RowValidated. Mono's new-row line adds a blank row to the list when it is entered
''' (also when the list changes under it), and drops a row typed on it, or ends the program, when its first cell
''' is left: here the line becomes a row of the list when the user begins typing in it, and stays one, with a
''' new new-row line below it.
''' The grid of frmSchemeLimit, frmLabPrtocol, frmClinRule, frmClinAdditional, frmRuleMainGrid, frmAddRule,
''' frmSecRoles, frmSecControls2Roles, frmSecControls2Users and frmMember's dependants.
''' </summary>
Public Class RowValidatingDataGridView
    Inherits DataGridView

    Private Shared ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing
    Private Shared ReadOnly Dirty As FieldInfo = GetType(DataGridView).GetField("isCurrentCellDirty", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private Shared ReadOnly NewRowEditing As FieldInfo = GetType(DataGridView).GetField("new_row_editing", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private Shared ReadOnly AllowAdd As FieldInfo = GetType(DataGridView).GetField("allowUserToAddRows", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private Shared ReadOnly PrepareEditingRow As MethodInfo = GetType(DataGridView).GetMethod("PrepareEditingRow", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private Shared ReadOnly EditingRow As FieldInfo = GetType(DataGridView).GetField("editing_row", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private Shared ReadOnly DataManager As PropertyInfo = GetType(DataGridView).GetProperty("DataManager", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private Shared ReadOnly RemoveAtInternal As MethodInfo = GetType(DataGridViewRowCollection).GetMethod("RemoveAtInternal", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private edited, typedNewRow, addingRow, entered As Boolean

    Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
        If Not KeepNewRow() Then Return False
        Dim list = If(OnMono AndAlso Not addingRow AndAlso rowIndex >= 0 AndAlso rowIndex = NewRowIndex AndAlso DataSource IsNot Nothing, BindingContext(DataSource, DataMember), Nothing)
        ' The new-row line has no item of the list: Mono would take the list's last item for it and move there
        If list IsNot Nothing AndAlso list.Count > 0 AndAlso list.Count = rowIndex Then list.Position = list.Count - 1
        Dim left As DataGridViewCell = CurrentCell
        If OnMono AndAlso left IsNot Nothing AndAlso rowIndex >= 0 AndAlso left.RowIndex <> rowIndex AndAlso Not ValidateRow(left) Then Return False
        Dim move As Func(Of Boolean) = Function() MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        ' Moved while Mono turns the new-row line into a row: with no new-row line, it neither drops that row nor adds another
        Return If(addingRow, WithoutNewRowLine(move), move())
    End Function

    ''' <summary>Runs f while Mono's grid reports no new-row line (NewRowIndex -1), so none of its new-row handling runs.</summary>
    Private Function WithoutNewRowLine(ByVal f As Func(Of Boolean)) As Boolean
        AllowAdd.SetValue(Me, False)
        Try
            Return f()
        Finally
            AllowAdd.SetValue(Me, True)
        End Try
    End Function

    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
        If OnMono AndAlso e.KeyCode = Keys.Delete AndAlso AllowUserToDeleteRows AndAlso SelectedRows.Count > 0 Then Return DeleteSelectedRows()
        Return KeepNewRow() AndAlso MyBase.ProcessDataGridViewKey(e)
    End Function

    ''' <summary>Mono's Delete key removes the selected rows without raising UserDeletingRow (whose Cancel keeps the row) and UserDeletedRow: here it raises both, as Windows does.</summary>
    Private Function DeleteSelectedRows() As Boolean
        For Each row As DataGridViewRow In SelectedRows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList
            Dim ask As New DataGridViewRowCancelEventArgs(row)
            OnUserDeletingRow(ask)
            If ask.Cancel Then Continue For
            BindingContext(DataSource, DataMember).RemoveAt(row.Index)
            OnUserDeletedRow(New DataGridViewRowEventArgs(row))
        Next
        Return True
    End Function

    ''' <summary>Mono raises Enter again each time its own editing control takes or gives back the focus: once until Leave.</summary>
    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        If OnMono AndAlso entered Then Return
        entered = True
        MyBase.OnEnter(e)
    End Sub

    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        entered = False
        KeepNewRow()
        MyBase.OnLeave(e)
        If OnMono AndAlso CurrentCell IsNot Nothing Then ValidateRow(CurrentCell)
    End Sub

    ''' <summary>
    ''' Closing the form validates its controls before FormClosing; Mono's grid then keeps the cell still being edited
    ''' (a ticked box too) out of its row: here, as on Windows, the cell is committed and its row validated.
    ''' </summary>
    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        If OnMono AndAlso CurrentCell IsNot Nothing AndAlso (IsCurrentCellInEditMode OrElse edited) Then e.Cancel = Not (KeepNewRow() AndAlso ValidateRow(CurrentCell))
        MyBase.OnValidating(e)
    End Sub

    Protected Overrides Sub OnDataBindingComplete(ByVal e As DataGridViewBindingCompleteEventArgs)
        MyBase.OnDataBindingComplete(e)
        Dim list = If(OnMono, TryCast(DataManager.GetValue(Me, Nothing), CurrencyManager), Nothing)
        If list IsNot Nothing Then RemoveHandler list.ListChanged, AddressOf OneRowAnItem : AddHandler list.ListChanged, AddressOf OneRowAnItem
    End Sub

    ''' <summary>Mono's DataView announces a row added on the new-row line again when it is committed: one grid row an item of the list.</summary>
    Private Sub OneRowAnItem(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim list = TryCast(DataManager.GetValue(Me, Nothing), CurrencyManager)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso list Is sender AndAlso Rows.Count - If(EditingRow.GetValue(Me) Is Nothing, 0, 1) > list.Count Then RemoveAtInternal.Invoke(Rows, New Object() {list.Count})
    End Sub

    ''' <summary>On Mono the new-row line becomes a row of the list when the user begins typing in it, not when it is entered.</summary>
    Protected Overrides Sub OnUserAddedRow(ByVal e As DataGridViewRowEventArgs)
        If OnMono AndAlso Not addingRow Then Return
        typedNewRow = False
        MyBase.OnUserAddedRow(e)
    End Sub

    Protected Overrides Sub OnCellBeginEdit(ByVal e As DataGridViewCellCancelEventArgs)
        If Not OnMono OrElse addingRow OrElse e.RowIndex <> NewRowIndex OrElse CBool(NewRowEditing.GetValue(Me)) Then MyBase.OnCellBeginEdit(e) : Return
        e.Cancel = True
        addingRow = True
        Try
            OnUserAddedRow(New DataGridViewRowEventArgs(Rows(NewRowIndex)))
        Finally
            addingRow = False
        End Try
        BeginEdit(True)
    End Sub

    Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
        edited = edited OrElse e.RowIndex = CurrentCellAddress.Y
        typedNewRow = typedNewRow OrElse (OnMono AndAlso CBool(NewRowEditing.GetValue(Me)) AndAlso e.RowIndex = NewRowIndex)
        MyBase.OnCellValueChanged(e)
    End Sub

    ''' <summary>
    ''' On Mono, a typed row on the new-row line becomes a row of the list (its cell committed while the grid
    ''' has no new-row line, which Mono would move to and drop the row), and a new new-row line is put below it.
    ''' False when the cell's value can't be taken.
    ''' </summary>
    Private Function KeepNewRow() As Boolean
        If Not OnMono OrElse CurrentCell Is Nothing OrElse Not CBool(NewRowEditing.GetValue(Me)) OrElse CurrentCell.RowIndex <> NewRowIndex OrElse Not (typedNewRow OrElse (IsCurrentCellInEditMode AndAlso CType(EditingControl, IDataGridViewEditingControl).EditingControlValueChanged)) Then Return True
        Dim ok As Boolean = WithoutNewRowLine(AddressOf EndEdit)
        If ok Then NewRowEditing.SetValue(Me, False) : typedNewRow = False : PrepareEditingRow.Invoke(Me, New Object() {False, False})
        Return ok
    End Function

    ''' <summary>False when the row is to be kept.</summary>
    Private Function ValidateRow(ByVal left As DataGridViewCell) As Boolean
        If Not Changed(left.RowIndex) Then edited = False : Return True
        If Not EndEdit() Then Return False
        Dim e As New DataGridViewCellCancelEventArgs(left.ColumnIndex, left.RowIndex)
        Dirty.SetValue(Me, edited)
        OnRowValidating(e)
        Dirty.SetValue(Me, False)
        If e.Cancel Then Return False
        Dim list = BindingContext(DataSource, DataMember)
        If list.Position = left.RowIndex Then list.EndCurrentEdit() Else CType(Rows(left.RowIndex).DataBoundItem, DataRowView).EndEdit()
        OnRowValidated(New DataGridViewCellEventArgs(left.ColumnIndex, left.RowIndex))
        edited = False
        Return True
    End Function

    Private Function Changed(ByVal index As Integer) As Boolean
        If index < 0 OrElse (CBool(NewRowEditing.GetValue(Me)) AndAlso index = NewRowIndex) Then Return False ' the new-row line, nothing kept on it yet
        Dim drv = TryCast(Rows(index).DataBoundItem, DataRowView)
        Return IsCurrentCellInEditMode OrElse (drv IsNot Nothing AndAlso (drv.IsNew OrElse drv.Row.RowState <> DataRowState.Unchanged OrElse drv.Row.HasVersion(DataRowVersion.Proposed)))
    End Function
End Class
