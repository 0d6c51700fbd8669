''' <summary>
''' Adds a medicine (TextBox1 empty) or saves the one frmMedMain opened for viewing (TextBox1 holds its id).
''' Empty numbers are saved as 0, as frmMedMain reads every field back.
''' </summary>
Public Class frmMedAdd

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Text of only spaces counts as empty, so nothing is saved and the form stays open with
        ' its entries.
        If TextBox2.Text.Trim = "" Then
            MsgBox("A NAPPI code must be entered.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim ta As New dsAdminTableAdapters.tblMedTableAdapter
        Try
            If TextBox1.Text = "" Then
                ' Val reads only the leading number and gives 0 for text it cannot read, e.g.
                ' "12.5abc" becomes 12.5, and CDec turns that into a Decimal; .Date keeps the
                ' picked day and drops the time.
                ta.Insert(TextBox2.Text, TextBox3.Text, CDec(Val(TextBox4.Text)), TextBox5.Text, CDec(Val(TextBox6.Text)), TextBox8.Text, TextBox7.Text,
                    DateTimePicker1.Value.Date, DateTimePicker2.Value.Date, DateTimePicker3.Value.Date, DateTimePicker4.Value.Date, TextBox14.Text,
                    TextBox16.Text, TextBox17.Text, TextBox18.Text, TextBox15.Text, TextBox10.Text, TextBox12.Text, TextBox11.Text, TextBox13.Text,
                    CDec(Val(TextBox19.Text)), CDec(Val(TextBox21.Text)), TextBox9.Text)
            Else
                ' The id in TextBox1 is passed twice; if it is not a whole number, CInt throws and
                ' the Catch below reports it.
                ta.UpdatebyID(TextBox2.Text, TextBox3.Text, CDec(Val(TextBox4.Text)), TextBox5.Text, CDec(Val(TextBox6.Text)), TextBox8.Text, TextBox7.Text,
                    DateTimePicker1.Value.Date, DateTimePicker2.Value.Date, DateTimePicker3.Value.Date, DateTimePicker4.Value.Date, TextBox14.Text,
                    TextBox16.Text, TextBox17.Text, TextBox18.Text, TextBox15.Text, TextBox10.Text, TextBox12.Text, TextBox11.Text, TextBox13.Text,
                    CDec(Val(TextBox19.Text)), CDec(Val(TextBox21.Text)), TextBox9.Text, CInt(TextBox1.Text), CInt(TextBox1.Text))
            End If
        Catch ex As Exception
            ' After a failure the form stays open with its entries, so the user can correct them
            ' and save again.
            MsgBox("Ooops - An error occurred with the following text " & ex.Message)
            Exit Sub
        End Try
        ' The medicine grids show the saved record.
        For Each f As frmMedMain In Application.OpenForms.OfType(Of frmMedMain).ToList
            ' Only open frmMedMain forms refill their tblMed table, and only after a save that did
            ' not throw.
            f.TblMedTableAdapter1.Fill(f.DsAdmin.tblMed)
        Next
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
