''' <summary>
''' The grid of frmSchemeLimit and frmLabPrtocol, which check and save a row in RowValidating and RowValidated.
''' Mono's DataGridView raises neither: here leaving a changed row raises RowValidating (Cancel keeps the row),
''' commits the row to its list and raises RowValidated, before the next row is entered. Mono's new-row line
''' adds blank rows to the list on its own, so it is not offered there.
''' </summary>
Public Class RowValidatingDataGridView
    Inherits DataGridView

    Private ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    Public Sub New()
        If OnMono Then AllowUserToAddRows = False
    End Sub

    Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
        Dim left As DataGridViewCell = CurrentCell
        If OnMono AndAlso left IsNot Nothing AndAlso rowIndex >= 0 AndAlso left.RowIndex <> rowIndex AndAlso Changed(left.RowIndex) Then
            If Not EndEdit() Then Return False
            Dim e As New DataGridViewCellCancelEventArgs(left.ColumnIndex, left.RowIndex)
            OnRowValidating(e)
            If e.Cancel Then Return False
            BindingContext(DataSource, DataMember).EndCurrentEdit()
            OnRowValidated(New DataGridViewCellEventArgs(left.ColumnIndex, left.RowIndex))
        End If
        Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
    End Function

    Private Function Changed(ByVal index As Integer) As Boolean
        Dim drv = TryCast(Rows(index).DataBoundItem, DataRowView)
        Return IsCurrentCellInEditMode OrElse (drv IsNot Nothing AndAlso (drv.IsNew OrElse drv.Row.RowState <> DataRowState.Unchanged OrElse drv.Row.HasVersion(DataRowVersion.Proposed)))
    End Function
End Class
