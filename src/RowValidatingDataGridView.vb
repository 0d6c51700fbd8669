Imports System.Reflection

''' <summary>
''' A DataGridView that raises RowValidating and RowValidated on Mono, whose DataGridView raises neither and
''' reports no dirty row: leaving a changed row, for another row or out of the grid, raises RowValidating
''' (Cancel keeps the row on a move), with IsCurrentRowDirty telling whether a cell of it changed, commits the
''' row to its list and raises RowValidated. Mono's new-row line adds blank rows to the list on its own, so it
''' is not offered there. The grid of frmSchemeLimit, frmLabPrtocol, frmClinRule, frmClinAdditional,
''' frmRuleMainGrid and frmAddRule.
''' </summary>
Public Class RowValidatingDataGridView
    Inherits DataGridView

    Private Shared ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing
    Private Shared ReadOnly Dirty As FieldInfo = GetType(DataGridView).GetField("isCurrentCellDirty", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private edited As Boolean

    Public Sub New()
        If OnMono Then AllowUserToAddRows = False
    End Sub

    Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
        Dim left As DataGridViewCell = CurrentCell
        If OnMono AndAlso left IsNot Nothing AndAlso rowIndex >= 0 AndAlso left.RowIndex <> rowIndex AndAlso Not ValidateRow(left) Then Return False
        Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
    End Function

    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        MyBase.OnLeave(e)
        If OnMono AndAlso CurrentCell IsNot Nothing Then ValidateRow(CurrentCell)
    End Sub

    Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
        edited = edited OrElse e.RowIndex = CurrentCellAddress.Y
        MyBase.OnCellValueChanged(e)
    End Sub

    ''' <summary>False when the row is to be kept.</summary>
    Private Function ValidateRow(ByVal left As DataGridViewCell) As Boolean
        If Not Changed(left.RowIndex) Then edited = False : Return True
        If Not EndEdit() Then Return False
        Dim e As New DataGridViewCellCancelEventArgs(left.ColumnIndex, left.RowIndex)
        Dirty.SetValue(Me, edited)
        OnRowValidating(e)
        Dirty.SetValue(Me, False)
        If e.Cancel Then Return False
        BindingContext(DataSource, DataMember).EndCurrentEdit()
        OnRowValidated(New DataGridViewCellEventArgs(left.ColumnIndex, left.RowIndex))
        edited = False
        Return True
    End Function

    Private Function Changed(ByVal index As Integer) As Boolean
        Dim drv = TryCast(Rows(index).DataBoundItem, DataRowView)
        Return IsCurrentCellInEditMode OrElse (drv IsNot Nothing AndAlso (drv.IsNew OrElse drv.Row.RowState <> DataRowState.Unchanged OrElse drv.Row.HasVersion(DataRowVersion.Proposed)))
    End Function
End Class
