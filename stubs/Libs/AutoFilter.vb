' Stands in for the DataGridViewAutoFilter library: a header drop-down that filters the grid's bound BindingSource by one value.
Namespace DataGridViewAutoFilter

    Public Class DataGridViewAutoFilterTextBoxColumn
        Inherits DataGridViewTextBoxColumn

        Public Sub New()
            HeaderCell = New DataGridViewAutoFilterColumnHeaderCell()
        End Sub
    End Class

    Public Class DataGridViewAutoFilterColumnHeaderCell
        Inherits DataGridViewColumnHeaderCell
        Private filter As String

        Private Shared Function Source(grid As DataGridView) As BindingSource
            Return TryCast(grid.DataSource, BindingSource)
        End Function

        Protected Overrides Sub Paint(graphics As Graphics, clipBounds As Rectangle, cellBounds As Rectangle, rowIndex As Integer, dataGridViewElementState As DataGridViewElementStates, value As Object, formattedValue As Object, errorText As String, cellStyle As DataGridViewCellStyle, advancedBorderStyle As DataGridViewAdvancedBorderStyle, paintParts As DataGridViewPaintParts)
            MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, dataGridViewElementState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts)
            Dim b As New Rectangle(cellBounds.Right - 16, cellBounds.Top + (cellBounds.Height - 14) \ 2, 14, 14)
            ControlPaint.DrawComboButton(graphics, b, ButtonState.Normal)
        End Sub

        Protected Overrides Sub OnMouseDown(e As DataGridViewCellMouseEventArgs)
            Dim bs = Source(DataGridView)
            If bs Is Nothing OrElse e.X < Size.Width - 18 Then MyBase.OnMouseDown(e) : Return
            Dim pd = bs.GetItemProperties(Nothing).Find(OwningColumn.DataPropertyName, True)
            Dim values As New SortedSet(Of String)
            Dim dv = TryCast(bs.List, DataView)
            For Each item In If(dv Is Nothing, bs.List, New DataView(dv.Table, Combined(Me), "", DataViewRowState.CurrentRows))
                Dim v = pd.GetValue(item)
                values.Add(If(IsDBNull(v) OrElse v Is Nothing, "", v.ToString()))
            Next
            Dim menu As New ContextMenuStrip
            ' The menu offers only (All), (Blanks) and the values found. It has no (NonBlanks)
            ' entry, which the library's own drop-down list offers.
            menu.Items.Add("(All)", Nothing, Sub() Pick(Nothing))
            For Each v In values
                Dim value = v
                menu.Items.Add(If(v = "", "(Blanks)", v), Nothing, Sub() Pick(value))
            Next
            Dim r = DataGridView.GetCellDisplayRectangle(ColumnIndex, -1, False)
            menu.Show(DataGridView, New Point(r.Left, r.Bottom))
        End Sub

        Private Sub Pick(value As String)
            Dim f = "[" & OwningColumn.DataPropertyName & "]"
            filter = If(value Is Nothing, Nothing, If(value = "", f & " IS NULL", "Convert(" & f & ", 'System.String') = '" & value.Replace("'", "''") & "'"))
            Source(DataGridView).Filter = Combined(Nothing)
        End Sub

        ' The filters of the grid's other auto-filter columns (all of them when except is Nothing), joined by AND.
        Private Function Combined(except As DataGridViewAutoFilterColumnHeaderCell) As String
            Dim parts As New List(Of String)
            For Each c As DataGridViewColumn In DataGridView.Columns
                Dim h = TryCast(c.HeaderCell, DataGridViewAutoFilterColumnHeaderCell)
                If h IsNot Nothing AndAlso h IsNot except AndAlso h.filter IsNot Nothing Then parts.Add(h.filter)
            Next
            Return String.Join(" AND ", parts)
        End Function

        Public Shared Function GetFilterStatus(dataGridView As DataGridView) As String
            Dim bs = Source(dataGridView)
            If bs Is Nothing OrElse String.IsNullOrEmpty(bs.Filter) Then Return ""
            Dim all = TryCast(bs.List, DataView)
            Return String.Format("{0} of {1} records found", bs.Count, If(all Is Nothing, bs.Count, all.Table.Rows.Count))
        End Function

        Public Shared Sub RemoveFilter(dataGridView As DataGridView)
            For Each c As DataGridViewColumn In dataGridView.Columns
                Dim h = TryCast(c.HeaderCell, DataGridViewAutoFilterColumnHeaderCell)
                If h IsNot Nothing Then h.filter = Nothing
            Next
            Dim bs = Source(dataGridView)
            If bs IsNot Nothing Then bs.RemoveFilter()
        End Sub
    End Class

End Namespace
