Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' Imports a general claim file of an import type into tblClaimHeader/tblClaimDetail as the
''' type's next batch, and hands the batch to "Run Clinical Validation" through varBatchNo.
''' The file is pipe-delimited and its first line names its columns. The type's tImpConv_ columns
''' name the file columns that hold the claim's account, practice, referring practice, member and
''' reference; a file column named like a tblClaimDetail column fills that column of the line.
''' Lines with the same account make one claim. The batch is tExcelloIndicator and nLastBatchNo + 1.
''' </summary>
Public Class frmUpload

    Private Sub frmUpload_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This fill is for the picker only. Button1 reads the chosen type again through GetDataBy.
        TblGenDefaultsTableAdapter1.Fill(DsGenClaim1.tblGenDefaults)
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        OpenFileDialog1.InitialDirectory = My.Settings.IncomingFiles
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then TextBox1.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not File.Exists(TextBox1.Text) Then
            MsgBox("The file does not exist")
            Exit Sub
        End If
        ' Matches on ComboBox1.Text, so typed text that names no type returns zero rows.
        Dim xDefaults As dsGenClaim.tblGenDefaultsDataTable = TblGenDefaultsTableAdapter1.GetDataBy(ComboBox1.Text)
        If xDefaults.Count = 0 Then
            MsgBox("Select an import type")
            Exit Sub
        End If
        Dim d As dsGenClaim.tblGenDefaultsRow = xDefaults(0)
        ' If nLastBatchNo is 41 and tExcelloIndicator is "AB", this batch is 42 and is labelled
        ' "AB42".
        Dim xBatchNo As Long = RenvaTro_Class.MND(d("nLastBatchNo")) + 1
        Dim xBatch As String = MNS(d("tExcelloIndicator")) & xBatchNo
        Dim lines() As String = File.ReadAllLines(TextBox1.Text)
        ' The header line gives each column's position. An empty file has no lines(0) and throws
        ' here.
        Dim cols() As String = lines(0).Split("|"c)
        ' The order matters. Entry 0, the account, groups lines into claims, and entries 0 to 4
        ' fill @p0 to @p4 in the same order.
        Dim conv() As String = {MNS(d("tImpConv_Account")), MNS(d("tImpConv_Practice")), MNS(d("tImpConv_RefPractice")), MNS(d("tImpConv_MemberNo")), MNS(d("tImpConv_BatchNo"))}
        Dim heads As New List(Of String())
        Dim dt As dsGenClaim.tblGenClaimDetailDataTable = DsGenClaim1.tblGenClaimDetail
        ' Drops rows left from an earlier import, so only this file's lines are bulk-copied.
        dt.Clear()
        For i As Integer = 1 To lines.Length - 1
            If lines(i).Trim = "" Then Continue For
            Dim f() As String = lines(i).Split("|"c)
            ' A conv name missing from the header gives Nothing. A data line with fewer fields
            ' than the header column being read throws here.
            Dim h() As String = conv.Select(Function(c) If(Array.IndexOf(cols, c) >= 0, f(Array.IndexOf(cols, c)), Nothing)).ToArray
            ' Claims are found by searching every claim so far, so lines of one account need not
            ' be adjacent. In VB, Nothing and "" compare equal, so lines with no account join one
            ' claim.
            Dim k As Integer = heads.FindIndex(Function(x) x(0) = h(0))
            If k < 0 Then
                heads.Add(h)
                k = heads.Count - 1
            End If
            ' Until the claim is written, FK_HeaderID holds -(its index + 1).
            Dim r As DataRow = dt.NewRow
            ' Stops at the shorter of header and line, so extra fields are ignored.
            For c As Integer = 0 To Math.Min(cols.Length, f.Length) - 1
                ' id is left for the server to assign. Empty fields keep the column default, and
                ' text that cannot convert to the column's type throws.
                If dt.Columns.Contains(cols(c)) AndAlso cols(c) <> "id" AndAlso f(c) <> "" Then r(cols(c)) = f(c)
            Next
            ' For example, the third claim found (k = 2) gets -3.
            r("FK_HeaderID") = -(k + 1)
            ' Counts the lines already added to this claim, so its lines are numbered 1, 2, 3 in
            ' file order.
            r("nLineNo") = dt.Select("FK_HeaderID = " & -(k + 1)).Length + 1
            r("ImportBatchDescriptor") = xBatch
            r("tUser") = My.User.Name
            r("dUpdateDate") = Now
            dt.Rows.Add(r)
        Next
        Using con As New SqlConnection(My.Settings.conRENVATRO)
            con.Open()
            For k As Integer = 0 To heads.Count - 1
                Dim cmd As New SqlCommand("INSERT INTO tblClaimHeader (tBatchNo, ImportBatchDescriptor, FK_SchemeID, tClaimNo, tPracticeNo, tRefPracNo, tMemberNo, tRefNo, dServIn, nTotAmt, nLineAmtTot, tLastUser, dLastUpdate) " & _
                    "VALUES (@Batch, @Batch, @Scheme, @p0, @p1, @p2, @p3, @p4, @ServIn, @Tot, @Tot, @User, @Now); SELECT SCOPE_IDENTITY()", con)
                cmd.Parameters.AddWithValue("@Batch", xBatch)
                cmd.Parameters.AddWithValue("@Scheme", d("nSchemeNo"))
                For p As Integer = 0 To 4
                    ' An unmapped field (Nothing) is sent as DBNull.
                    cmd.Parameters.AddWithValue("@p" & p, If(heads(k)(p), DBNull.Value))
                Next
                ' The earliest service date of the claim's lines. Line totals are summed below
                ' into both nTotAmt and nLineAmtTot.
                cmd.Parameters.AddWithValue("@ServIn", dt.Compute("Min(dServIn)", "FK_HeaderID = " & -(k + 1)))
                cmd.Parameters.AddWithValue("@Tot", dt.Compute("Sum(tLineAmt)", "FK_HeaderID = " & -(k + 1)))
                cmd.Parameters.AddWithValue("@User", My.User.Name)
                cmd.Parameters.AddWithValue("@Now", Now)
                Dim xID As Long = CLng(cmd.ExecuteScalar)
                ' Swaps the temporary negative key for the real header id before the lines are
                ' copied.
                For Each r As DataRow In dt.Select("FK_HeaderID = " & -(k + 1))
                    r("FK_HeaderID") = xID
                Next
            Next
            Using bc As New SqlBulkCopy(con)
                bc.DestinationTableName = "tblClaimDetail"
                For Each c As DataColumn In dt.Columns
                    ' Mapping by name lets the table's column order differ from tblClaimDetail's.
                    If c.ColumnName <> "id" Then bc.ColumnMappings.Add(c.ColumnName, c.ColumnName)
                Next
                bc.WriteToServer(dt)
            End Using
        End Using
        ' The counter moves on only after all rows are written. If anything before this throws,
        ' the next run uses the same batch number.
        d.nLastBatchNo = xBatchNo
        d.dUpdateDate = Now
        d.dUpdateUser = My.User.Name
        TblGenDefaultsTableAdapter1.Update(d)
        ' varBatchNo is how "Run Clinical Validation" finds this batch.
        varBatchNo = xBatch
        Label4.Text = heads.Count & " claims with " & dt.Count & " lines imported as batch " & xBatch
        MsgBox(Label4.Text)
    End Sub
End Class
