' Drives the tooth chart and claim-history views of the member form. MarkTooth looks up a tooth
' control on TeethDiagram2 through getControlFromName, then sets its icon colour or border for a
' treatment type. Clicking the diagram filters the patient-history binding source by tooth number,
' and Button3 clears that filter. CheckBox1 and Button5 both edit the filter on
' MyClaimHeaderDtlsBindingSource, so the "bErr is null" clause that one adds must stay in the form
' the other strips. Several handlers set the shared xDrawLine field to 0.
Imports System.Data.SqlClient
Imports System.Security

Partial Public Class frmMember
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the tooth's look by late binding, so the control must expose toothIconColor and
    ''' ToothIconBorder. A missing tooth or an unlisted type leaves the chart unchanged.
    ''' </summary>
    Private Sub MarkTooth(ByVal xTooth As String, ByVal xType As String)

        Dim XctrlTooth As Object = getControlFromName(TeethDiagram2, "Tooth" & xTooth)

        If XctrlTooth Is Nothing Then 'Ctrl does not exist
            Return
        End If

        Select Case xType

            Case "CrownBridge" : XctrlTooth.toothIconColor = "Blue"
            Case "Endontic" : XctrlTooth.toothIconColor = "Red"
            Case "Inlays" : XctrlTooth.toothIconColor = "Gray"

            Case "Restorations" : XctrlTooth.toothIconColor = "Yellow"

            Case "SurgicalExtract" : XctrlTooth.ToothIconBorder = "Dash"
            ' Only Extraction sets both a colour and a dashed border. SurgicalExtract changes just
            ' the border and keeps any earlier colour.
            Case "Extraction" : XctrlTooth.toothIconColor = "Green" : XctrlTooth.ToothIconBorder = "Dash"
            Case Else
        End Select

    End Sub
    ''' <summary>
    ''' Searches the container's controls and their direct children, and no deeper. It compares
    ''' names case-insensitively after trimming and returns the first match.
    ''' </summary>
    Function getControlFromName(ByRef containerObj As Object, ByVal name As String) As Control
        Dim xControl As New Control
        Dim xChildControl As Control
        Try
            For Each xControl In containerObj.Controls
                If xControl.Name.ToUpper.Trim = name.ToUpper.Trim Then
                    Return xControl
                End If
                If xControl.HasChildren Then
                    'check the nested controls
                    For Each xChildControl In xControl.Controls
                        If xChildControl.Name.ToUpper.Trim = name.ToUpper.Trim Then
                            Return xChildControl
                        End If
                    Next
                End If
            Next
        Catch ex As Exception
            ' If walking the collection throws, this returns the control last assigned to xControl
            ' rather than Nothing. That is the new empty Control if the loop had not started.
            Return xControl
        End Try
        Return Nothing
    End Function

    Private Sub TeethDiagram2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TeethDiagram2.Click

        Dim ToothNo As String

        ' Takes the two characters at positions 5 and 6, so "Tooth18" gives "18". A shorter value
        ' throws here.
        ToothNo = TeethDiagram2.ToothNo.ToString.Substring(5, 2)
        ' With wildcards on both sides, "18" also matches a row whose tooth field holds "18,17".
        LstClaimPatientHistoryBindingSource.Filter = "tToothNo like '%" & ToothNo & "%'"

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        LstClaimPatientHistoryBindingSource.Filter = ""
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = True
        Me.PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox1.CheckedChanged

        xDrawLine = 0
        Dim FilterString As String = String.Empty
        Dim newString As String = "a"

        If Not MyClaimHeaderDtlsBindingSource.Filter Is Nothing Then _
            FilterString = MyClaimHeaderDtlsBindingSource.Filter.ToString

        ' Checking hides rows that have a bErr value. It does this by putting "bErr is null" in
        ' front of any existing filter, joined with AND.
        If CheckBox1.Checked = True Then
            CheckBox1.Text = "Show duplications"
            If Len(FilterString) > 0 Then
                FilterString = "bErr is null AND " & FilterString

            Else
                FilterString = "bErr is null"
            End If
            MyClaimHeaderDtlsBindingSource.Filter = FilterString
        Else

            CheckBox1.Text = "Hide duplications"
            If Len(FilterString) > 0 Then

                ' Stripping the clause from "bErr is null AND tTariffCode = 'X'" leaves " AND
                ' tTariffCode = 'X'". The next branch removes those five leading characters to
                ' give "tTariffCode = 'X'".
                newString = FilterString.Replace("bErr is null", String.Empty)
                ' A result that starts with a column name has no leading joiner, and an empty
                ' result means the clause was the whole filter.
                If newString.StartsWith("tTariffCode") Or newString.StartsWith("tToothNo") Or Len(newString) = 0 Then
                    'do nothing
                Else
                    newString = newString.Remove(0, 5)

                End If
            Else
                FilterString.Replace("bErr is null", "")

            End If
            MyClaimHeaderDtlsBindingSource.Filter = newString
        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        xDrawLine = 0
        Dim fString As String = String.Empty

        ' The caption holds the button's state: the apply caption builds a filter, and any other
        ' caption removes it.
        Select Case (sender.text = "Apply filters ----->")

            Case True
                Button5.Text = "Remove filters ----->"
                ' Clauses are joined in a fixed order: the duplicates flag first, then tariff,
                ' then tooth. CheckBox1_CheckedChanged relies on this order when it strips the
                ' flag.
                If CheckBox1.Checked = True Then fString = "bErr is null"

                If Len(TextBox2.Text) > 0 Then
                    If Len(fString) = 0 Then
                        ' The tariff value is quoted as text, like the tooth number below.
                        fString = "tTariffCode = '" & TextBox2.Text.Replace("'", "''") & "'"
                    Else
                        ' Doubling apostrophes stops a quote in the typed tariff from ending the
                        ' filter literal.
                        fString = fString & " AND tTariffCode = '" & TextBox2.Text.Replace("'", "''") & "'"
                    End If
                End If

                If Len(TextBox3.Text) > 0 Then
                    If Len(fString) = 0 Then
                        fString = "tToothNo = '" & TextBox3.Text & "'"
                    Else
                        fString = fString & " AND tToothNo = '" & TextBox3.Text & "'"
                    End If
                End If
                MyClaimHeaderDtlsBindingSource.Filter = fString

            Case False
                Button5.Text = "Apply filters ----->"
                MyClaimHeaderDtlsBindingSource.Filter = ""
                ' The duplicates clause is kept while CheckBox1 stays checked.
                If CheckBox1.Checked = True Then MyClaimHeaderDtlsBindingSource.Filter = "bErr is null"
                TextBox2.Text = ""
                TextBox3.Text = ""

        End Select
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Cursor = Cursors.WaitCursor
        xDrawLine = 0

        ' Reruns the tab's Enter handler to reload it with the new option.
        TabPage5_Enter(sender, Nothing)


    End Sub

    Private Sub TabPage5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.Leave
        xDrawLine = 0
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Contains is case-sensitive, so the caption must hold lower-case "warehouse".
        If sender.text.contains("warehouse") Then
            G.Bind(DataGridView4, DsClaims.Warehouse_MemberDetails)
            Button6.Text = "Show current claims"
        Else
            G.Bind(DataGridView4, DsMember.lstClaimPatientHistory)
            Button6.Text = "Show warehouse claims"
        End If

    End Sub

    ''' <summary>
    ''' Fills the cell with the header back colour, then paints everything except the content
    ''' background. It then draws a 1-pixel green left edge, a 5-pixel blue top edge, and right and
    ''' bottom edges in the grid colour.
    ''' </summary>
    Private Sub DrawOldClaimBorder(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs)

        ' backcolor/fillrectangle
        Dim backColor As System.Drawing.SolidBrush
        backColor = New System.Drawing.SolidBrush(sender.ColumnHeadersDefaultCellStyle.BackColor)
        e.Graphics.FillRectangle(backColor, e.CellBounds)
        backColor.Dispose()

        ' content / paint
        e.Paint(e.CellBounds, DataGridViewPaintParts.All And Not DataGridViewPaintParts.ContentBackground)

        ' content border / drawborder
        System.Windows.Forms.ControlPaint.DrawBorder(e.Graphics, e.CellBounds,
           System.Drawing.Color.Green, 1, ButtonBorderStyle.Solid,
           System.Drawing.Color.Blue, 5, ButtonBorderStyle.Solid,
           sender.GridColor, 1, ButtonBorderStyle.Solid,
           sender.GridColor, 1, ButtonBorderStyle.Solid)

        ' Marking the event handled stops the grid painting over the custom border.
        e.Handled = True
        xLineDrawn = True
    End Sub

    Private Sub DataGridView3_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.RowEnter

        If sender.currentrow IsNot Nothing Then
        End If

    End Sub

    Private Sub DataGridView3_RowHeaderCellChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridView3.RowHeaderCellChanged
        ' Counts each row header cell change.
        xChecker += 1
    End Sub

End Class
