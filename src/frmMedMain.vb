' Lists medicine rows from the dataset's tblMed table and opens frmMedAdd for adding, viewing or
' removing them. Load fills the table through TblMedTableAdapter1, and the grid and
' TblMedBindingSource read from that table. Viewing copies every field of the current row into a
' new frmMedAdd. Deleting goes to the database by id and then refills the table so the grid
' matches it.
Option Strict Off
Option Explicit On

Public Class frmMedMain

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim f As New frmMedAdd
        f.Show()
    End Sub

    Private Sub frmMedMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each later handler reads rows from this table, so it must be filled before any row can
        ' be viewed or deleted.
        Me.TblMedTableAdapter1.Fill(Me.DsAdmin.tblMed)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        ' Current is Nothing when the list is empty, so both handlers stop there instead of
        ' reading a row.
        Dim drv As DataRowView = Me.TblMedBindingSource.Current
        If drv Is Nothing Then Exit Sub
        Me.DsAdmin.EnforceConstraints = False
        Dim drw As dsAdmin.tblMedRow = drv.Row
        Dim iID As Integer = drw.id

        Dim frmX As New frmMedAdd
        With frmX

            ' Option Strict Off lets numbers and dates go into Text without explicit conversion.
            .TextBox1.Text = iID
            .TextBox2.Text = drw.tNappiCode
            .TextBox3.Text = drw.tName

            .DateTimePicker1.Value = drw.dDateFrom
            .DateTimePicker2.Value = drw.dDateTo
            .DateTimePicker3.Value = drw.dPriceDateFrom
            .DateTimePicker4.Value = drw.dPriceDateTo

            .TextBox4.Text = drw.nStrength
            .TextBox5.Text = drw.tUnit
            .TextBox6.Text = drw.nQty

            .TextBox7.Text = drw.tsize
            .TextBox8.Text = drw.tDosage
            .TextBox9.Text = drw.tSchedule
            .TextBox14.Text = drw.tExclusion
            .TextBox15.Text = drw.tMims
            .TextBox16.Text = drw.tGenCode
            .TextBox17.Text = drw.tGenDesc
            .TextBox18.Text = drw.tGenManufacturer

            .TextBox10.Text = drw.fCharge
            .TextBox11.Text = drw.fDispCharge
            .TextBox12.Text = drw.fWardChage
            .TextBox13.Text = drw.fTheathreCharge

            .TextBox19.Text = drw.Amt
            .TextBox20.Text = drw.Amt
            .TextBox21.Text = drw.VAT
            ' The total is computed here rather than read from the row; for example, Amt 100 and
            ' VAT 15 show as 115.
            .TextBox22.Text = drw.Amt + drw.VAT

            .Text = "View Medicines"
            .Show()


        End With
    End Sub

    Private Sub DataGridView1_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.RowHeaderMouseDoubleClick
        ' Double-clicking a row header opens the same view as the view button.
        ToolStripButton2_Click(sender, e)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        Dim drv As DataRowView = Me.TblMedBindingSource.Current
        If drv Is Nothing Then Exit Sub
        Me.DsAdmin.EnforceConstraints = False
        Dim drw As dsAdmin.tblMedRow = drv.Row
        Dim iID As Integer = drw.id

        ' Fill runs after the delete because the delete changes only the database, not the loaded
        ' table.
        Me.TblMedTableAdapter1.DeletePerID(iID)
        Me.TblMedTableAdapter1.Fill(Me.DsAdmin.tblMed)

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Me.Close()
    End Sub
End Class
