' Builds two warehouse tables from claim data through SqlClient and reports progress on the labels
' of the form held in ProgForm. CreateErrorString collects error codes for claim lines not yet in
' WH.ErrorString, joins each line's codes into one pipe-ended string and bulk-copies the results.
' CreateClaimSummaryTable copies claims whose service date falls in a range into WH.ClaimSummary.
' It gives each row a ClaimID built with Date2Julian and an instance number from FindNextInstance.
' ProgForm must be set before either Sub is called.
Imports System.Data.SqlClient
Public Class ClaimSummary
    Public ProgForm As ClaimSummaryMaker
    Public Function Date2Julian(ByVal vDate As Date) As Long
        ' Builds the year as four digits followed by the day of the year padded to three digits,
        ' with the first of January as day 1. For example, the 36th day of year Y gives Y then
        ' 036, and the last day of a leap year ends in 366. The joined text is converted to Long
        ' on return.
        Date2Julian = Format(Year(vDate), "0000") & Format(DateDiff("d", CDate("01/01/" & Format(Year(vDate), "0000")), vDate) + 1, "000")
    End Function
    Public Sub CreateErrorString()
        Dim RecCount As Integer
        Dim Conn As New SqlConnection(My.Settings.conRENVATRO)
        Dim ds As New DataSet
        Dim xSQL As String = "'X'"
        Dim ErrDa As SqlDataAdapter
        ' Picks only error rows whose header and detail pair has no entry in WH.ErrorString yet
        ' and whose detail ID is not 0, so a rerun adds only new lines. The ordering keeps all
        ' codes for one pair next to each other, which the grouping loop below depends on.
        Dim strSQL As String = "Select tblClaimErr.FK_ClaimHeaderID, tblClaimErr.FK_ClaimDetailID, tErrCode from tblClaimErr Left Join WH.ErrorString ON tblClaimErr.FK_ClaimHeaderID = WH.ErrorString.FK_ClaimHeaderID AND tblClaimErr.FK_ClaimDetailID = WH.ErrorString.FK_ClaimDetailID  Where (WH.ErrorString.FK_ClaimDetailID Is Null And tblClaimErr.FK_CLaimDetailID <> 0) Order  by tblClaimErr.FK_ClaimHeaderID, tblClaimErr.FK_ClaimDetailID"
        ErrDa = New SqlDataAdapter(strSQL, Conn)
        ErrDa.Fill(ds, "ErrTable")
        ' The column order must match WH.ErrorString, because the bulk copy below sets no column
        ' mappings and so matches columns by position.
        Dim dt As New DataTable
        dt.Columns.Add("FK_ClaimHeaderID")
        dt.Columns.Add("FK_ClaimDetailID")
        dt.Columns.Add("ErrorCodeString")
        Dim xString As String = ""
        Dim xHeaderID As Integer
        Dim xDetailID As Integer
        Dim xCurDetailID As Integer
        Dim xDetailCount As Integer
        ' Row 0 seeds the first group. With no rows the loop below runs no pass.
        If ds.Tables("ErrTable").Rows.Count > 0 Then
            xHeaderID = ds.Tables("ErrTable").Rows(RecCount).Item("FK_ClaimHeaderID")
            xDetailID = ds.Tables("ErrTable").Rows(RecCount).Item("FK_ClaimDetailID")
        End If
        MsgBox("Dataset loaded with " & ds.Tables("ErrTable").Rows.Count & " records")
        For RecCount = 0 To ds.Tables("ErrTable").Rows.Count - 1
            ' xDetailCount holds the header ID of the current row.
            xDetailCount = ds.Tables("ErrTable").Rows(RecCount).Item("FK_ClaimHeaderID")
            xCurDetailID = ds.Tables("ErrTable").Rows(RecCount).Item("FK_ClaimDetailID")
            ' A row with the same header and detail pair appends its code. A new pair first saves
            ' the finished group and then starts a new string. For example, rows (5,1,A), (5,1,B)
            ' and (5,2,C) give (5,1,"A|B|") and then (5,2,"C|"). On row 0 the seeded IDs match, so
            ' the first code goes through the append branch.
            If xDetailCount = xHeaderID And xCurDetailID = xDetailID Then
                xString &= ds.Tables("ErrTable").Rows(RecCount).Item("tErrCode") + "|"
                xHeaderID = ds.Tables("ErrTable").Rows(RecCount).Item("FK_ClaimHeaderID")
                xDetailID = ds.Tables("ErrTable").Rows(RecCount).Item("FK_ClaimDetailID")
            Else
                If xString.Length > 0 Then dt.Rows.Add(xHeaderID, xDetailID, xString)
                xString = ds.Tables("ErrTable").Rows(RecCount).Item("tErrCode") + "|"
                xHeaderID = ds.Tables("ErrTable").Rows(RecCount).Item("FK_ClaimHeaderID")
                xDetailID = ds.Tables("ErrTable").Rows(RecCount).Item("FK_ClaimDetailID")
            End If
            ' RecCount / 100 is a Double, so its text parses as an integer only when RecCount is a
            ' multiple of 100. For example, 200 gives "2" and updates the label, while 150 gives
            ' "1.5" and does not.
            If Integer.TryParse(CStr(RecCount / 100), 0) Then
                ProgForm.Label5.Text = "Record " & RecCount & " of " & ds.Tables("ErrTable").Rows.Count - 1
                ProgForm.Label5.Refresh()
            End If
        Next
        ' The loop saves a group only when the next one begins, so the last group is added here.
        If xString.Length > 0 Then dt.Rows.Add(xHeaderID, xDetailID, xString)
        dt.AcceptChanges()
        ' Connect to the destination and copy in the data
        Using destinationConnection As New SqlConnection(My.Settings.conRENVATRO)
            ' Open the destination connection.
            destinationConnection.Open()
            ' SqlBulkCopy is built from the connection string and opens its own connection.
            ' KeepNulls keeps null values null instead of taking the column defaults.
            Using bulkCopy As New SqlBulkCopy( _
                My.Settings.conRENVATRO, _
                SqlBulkCopyOptions.KeepNulls)

                ' Set the destination table name.
                bulkCopy.DestinationTableName = "WH.ErrorString"

                ' A failed load is shown and the method ends without reporting Done.
                Try

                    ' Write from the source to the destination.
                    bulkCopy.WriteToServer(dt)

                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub

                Finally
                End Try
            End Using
        End Using
        MsgBox("Done")
    End Sub
    Public Sub CreateClaimSummaryTable(ByVal xStartDate As Date, ByVal xEndDate As Date)
        Cursor.Current = Cursors.WaitCursor
        Dim Conn As New SqlConnection(My.Settings.conRENVATRO)
        Dim RecCounter As Integer
        Dim row As DataRow
        Dim ds As New DataSet
        Dim ClaimSummaryTable As DataTable
        Dim LoadAll As SqlDataAdapter
        Dim adapter As SqlDataAdapter
        Dim builder As SqlCommandBuilder
        ' Each parameter carries only the date part of its bound, at midnight.
        Dim strSelect As String = "Select * from WH.AllClaims Where dServIn >= @StartDate AND dServIn <= @EndDate"
        LoadAll = New SqlDataAdapter(strSelect, Conn)
        LoadAll.SelectCommand.Parameters.AddWithValue("@StartDate", xStartDate.Date)
        LoadAll.SelectCommand.Parameters.AddWithValue("@EndDate", xEndDate.Date)
        Dim detD As DateTime
        detD = Now
        LoadAll.Fill(ds, "AllClaims")
        Dim detF As DateTime
        detF = Now

        Dim strLoad As String
        strLoad = "Select * from WH.ClaimSummary Order by ClaimID"
        adapter = New SqlDataAdapter(strLoad, Conn)
        builder = New SqlCommandBuilder(adapter)
        ' FillSchema brings the key and column rules of WH.ClaimSummary, and the SqlCommandBuilder
        ' on this adapter generates the INSERT that Update uses. Fill also loads every existing
        ' summary row. Those rows stay Unchanged, so Update sends only the rows added below.
        adapter.FillSchema(ds, SchemaType.Source, "ClaimSummary")
        adapter.Fill(ds, "ClaimSummary")
        ClaimSummaryTable = ds.Tables("ClaimSummary")
        ProgForm.Label1.Text = "of " & ds.Tables("AllClaims").Rows.Count
        Dim xCurHeaderID As Integer
        Dim xCurDepNo As Integer
        Dim xCurInstance As Integer
        Dim xClaimID As String = ""
        Dim xTempInstance As String = ""
        Dim xCurServDate As Date
        Dim prevHeaderID As Integer
        Dim prevDepNo As Integer

        ' Row 0 seeds the previous-row values. With no claims in the date range the loop below
        ' runs no pass.
        If ds.Tables("AllClaims").Rows.Count > 0 Then
            prevHeaderID = ds.Tables("AllClaims").Rows(0).Item("HeaderID")
            xCurHeaderID = ds.Tables("AllClaims").Rows(0).Item("HeaderID")
            xCurDepNo = ds.Tables("AllClaims").Rows(0).Item("tDepNo")
            prevDepNo = ds.Tables("AllClaims").Rows(0).Item("tDepNo")
        End If

        xCurInstance = 0
        ' xCurServDate serves only as the start time for the elapsed time shown at the end.
        xCurServDate = Now
        ' Initial stays False throughout, so the instance lookups below depend only on whether the
        ' ClaimID changed.
        Dim Initial As Boolean = False

        Dim xMessage As String = "Antoher 70k records are done and it took "

        For RecCounter = 0 To ds.Tables("AllClaims").Rows.Count - 1
            'pretty much the record by record manager for entry of the data.
            'regular entry is done here
            xCurHeaderID = ds.Tables("AllClaims").Rows(RecCounter).Item("HeaderID")
            xCurDepNo = ds.Tables("AllClaims").Rows(RecCounter).Item("tDepNo")
            ' Both branches fill the new row in the same way. prevHeaderID and prevDepNo decide
            ' only which branch runs.
            If prevHeaderID = xCurHeaderID And prevDepNo = xCurDepNo Then
                row = ClaimSummaryTable.NewRow
                row("FK_ClaimHeaderID") = ds.Tables("AllClaims").Rows(RecCounter).Item("HeaderID")
                row("FK_ClaimDetailID") = ds.Tables("AllClaims").Rows(RecCounter).Item("DetailID")
                row("FK_SchemeID") = ds.Tables("AllClaims").Rows(RecCounter).Item("FK_SchemeID")
                row("ServiceDate") = ds.Tables("AllClaims").Rows(RecCounter).Item("dServIn")
                row("MemberNo") = ds.Tables("AllClaims").Rows(RecCounter).Item("tMemberNo")
                row("tPracNo") = ds.Tables("AllClaims").Rows(RecCounter).Item("tPracticeNo")
                row("DepNo") = ds.Tables("AllClaims").Rows(RecCounter).Item("tDepNo")
                row("TariffCode") = ds.Tables("AllClaims").Rows(RecCounter).Item("tTariffCode")
                row("Amount") = ds.Tables("AllClaims").Rows(RecCounter).Item("tLineAmt")
                row("ErrorCodes") = ds.Tables("AllClaims").Rows(RecCounter).Item("ErrorCodeString")

                ' ClaimID joins the practice number, member number, a dash, the dependant number
                ' and the Date2Julian service date. Lines for one practice, member and dependant
                ' on one day therefore share it.
                xClaimID = row("tPracNo") & row("MemberNo") & "-" & row("DepNo") & Date2Julian(row("ServiceDate"))
                row("ClaimID") = xClaimID
                ' A lookup runs only when the ClaimID differs from the previous row's, so
                ' consecutive rows share an instance. If WH.ClaimSummary already holds instances 0
                ' and 1 for a ClaimID, FindNextInstance returns 1 and these rows get 2. If that
                ' ClaimID appears again after a different one, the saved 2 is found and the next
                ' run of rows gets 3.
                If xTempInstance <> xClaimID And Not Initial Then
                    xCurInstance = FindNextInstance(xClaimID) + 1
                    xTempInstance = xClaimID
                End If
                row("InstanceNo") = xCurInstance
            Else
                'this is not a repeat, but a new HeaderID
                row = ClaimSummaryTable.NewRow
                row("FK_ClaimHeaderID") = ds.Tables("AllClaims").Rows(RecCounter).Item("HeaderID")
                row("FK_ClaimDetailID") = ds.Tables("AllClaims").Rows(RecCounter).Item("DetailID")
                row("FK_SchemeID") = ds.Tables("AllClaims").Rows(RecCounter).Item("FK_SchemeID")
                row("ServiceDate") = ds.Tables("AllClaims").Rows(RecCounter).Item("dServIn")
                row("MemberNo") = ds.Tables("AllClaims").Rows(RecCounter).Item("tMemberNo")
                row("tPracNo") = ds.Tables("AllClaims").Rows(RecCounter).Item("tPracticeNo")
                row("DepNo") = ds.Tables("AllClaims").Rows(RecCounter).Item("tDepNo")
                row("TariffCode") = ds.Tables("AllClaims").Rows(RecCounter).Item("tTariffCode")
                row("Amount") = ds.Tables("AllClaims").Rows(RecCounter).Item("tLineAmt")
                row("ErrorCodes") = ds.Tables("AllClaims").Rows(RecCounter).Item("ErrorCodeString")
                xClaimID = row("tPracNo") & row("MemberNo") & "-" & row("DepNo") & Date2Julian(row("ServiceDate"))
                row("ClaimID") = xClaimID
                If xTempInstance <> xClaimID And Initial = False Then
                    xCurInstance = FindNextInstance(xClaimID) + 1
                    xTempInstance = xClaimID
                End If
                row("InstanceNo") = xCurInstance
            End If
            ' These are set after the row is built, so the next pass compares against this row.
            prevHeaderID = ds.Tables("AllClaims").Rows(RecCounter).Item("HeaderID")
            prevDepNo = ds.Tables("AllClaims").Rows(RecCounter).Item("tDepNo")
            Try
                ds.Tables("ClaimSummary").Rows.Add(row)
                ' Each row is saved as soon as it is added, so later FindNextInstance calls on
                ' their own connection see instances written earlier in this run. A row that fails
                ' is taken out of the table, so later Updates do not try it again.
                adapter.Update(ds, "ClaimSummary")
            Catch xsql As Exception
                MessageBox.Show(xsql.Message)
                row.RejectChanges()
            End Try
            ' Shows the zero-based position of the current row against the total count.
            ProgForm.Label1.Text = RecCounter.ToString & "of " & ds.Tables("AllClaims").Rows.Count.ToString
            ProgForm.Label1.Refresh()
        Next

        ' Measures the elapsed time from the mark set before the loop until now.
        Dim dute As TimeSpan = Now - xCurServDate
        Cursor.Current = Cursors.Default
        MessageBox.Show(" Done " & xMessage & dute.ToString & "(" & xCurServDate & " - " & Now.ToString)
        ProgForm.Label1.Text = "Done"
        ProgForm.Refresh()
    End Sub
    ''' <summary>
    ''' Returns the highest InstanceNo stored for the ClaimID, or -1 when the ClaimID has none.
    ''' The caller adds 1, so a new ClaimID starts at instance 0.
    ''' </summary>
    Function FindNextInstance(ByVal xInst As String) As Integer
        Dim conString As String = My.Settings.conRENVATRO
        FindNextInstance = -1
        ' Opens a separate connection on each call, so it sees only rows already written to the
        ' database and not unsaved rows in the DataSet.
        Using conn As New SqlConnection(conString)
            conn.Open()
            Using command As New SqlCommand("Select InstanceNo From [WH].[ClaimSummary] where ClaimId = @ClaimId", conn)
                command.Parameters.AddWithValue("@ClaimId", xInst)
                Using reader = command.ExecuteReader
                    If reader.HasRows Then
                        While reader.Read
                            ' Reading every InstanceNo and keeping the largest makes the result
                            ' independent of the order in which rows come back.
                            FindNextInstance = Math.Max(FindNextInstance, CInt(reader.Item("InstanceNo")))
                        End While
                    End If
                End Using
            End Using
            conn.Close()
        End Using
    End Function
End Class
