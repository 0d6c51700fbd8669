Imports System.Reflection

''' <summary>
''' Mono's DataGridView raises no RowValidating/RowValidated, reports no dirty row, and raises RowLeave and
''' RowEnter on every move of the current cell. On Mono this raises the two handlers given, as WinForms
''' does: when the current cell moves to another row (back on the row left while they run) or the grid
''' loses focus, with the row dirty when a cell of it changed and the row committed between the two.
''' Used by frmRuleMainGrid and frmAddRule.
''' </summary>
Friend Class MonoRowValidation
    Private Shared ReadOnly Dirty As FieldInfo = GetType(DataGridView).GetField("isCurrentCellDirty", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private ReadOnly grid As DataGridView, source As BindingSource
    Private ReadOnly validating As DataGridViewCellCancelEventHandler, validated As DataGridViewCellEventHandler
    Private left As Integer = -1, busy, edited As Boolean

    Friend Shared Sub Attach(ByVal grid As DataGridView, ByVal source As BindingSource, ByVal validating As DataGridViewCellCancelEventHandler, ByVal validated As DataGridViewCellEventHandler)
        If Type.GetType("Mono.Runtime") IsNot Nothing Then Call New MonoRowValidation(grid, source, validating, validated).Hook()
    End Sub

    Private Sub New(ByVal grid As DataGridView, ByVal source As BindingSource, ByVal validating As DataGridViewCellCancelEventHandler, ByVal validated As DataGridViewCellEventHandler)
        Me.grid = grid : Me.source = source : Me.validating = validating : Me.validated = validated
    End Sub

    Private Sub Hook()
        AddHandler grid.RowLeave, Sub(s, e) If Not busy Then left = e.RowIndex
        AddHandler grid.RowEnter, AddressOf RowEnter
        AddHandler grid.CellValueChanged, Sub(s, e) edited = edited OrElse e.RowIndex = grid.CurrentCellAddress.Y
        AddHandler grid.Leave, Sub(s, e) If grid.CurrentCell IsNot Nothing Then Validate(grid.CurrentCell.ColumnIndex, grid.CurrentCell.RowIndex)
    End Sub

    Private Sub RowEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        If busy OrElse left < 0 OrElse left = e.RowIndex OrElse left >= grid.Rows.Count Then Return
        busy = True
        grid.CurrentCell = grid(e.ColumnIndex, left)
        busy = False
        Validate(e.ColumnIndex, left)
        busy = True
        grid.CurrentCell = grid(e.ColumnIndex, e.RowIndex)
        busy = False
    End Sub

    Private Sub Validate(ByVal column As Integer, ByVal row As Integer)
        If busy Then Return
        busy = True
        Dirty.SetValue(grid, edited)
        validating(grid, New DataGridViewCellCancelEventArgs(column, row))
        Dirty.SetValue(grid, False)
        source.EndEdit()
        validated(grid, New DataGridViewCellEventArgs(column, row))
        edited = False : left = -1 : busy = False
    End Sub
End Class
