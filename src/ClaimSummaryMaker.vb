''' <summary>
''' Provides a form whose buttons run steps that build the WH.ClaimSummary table and then label its
''' rows. The first two buttons hand off to a shared ClaimSummary object that holds this form: one
''' builds an error string and the other builds the summary for the range between the two date
''' pickers. The other three each read WH.ClaimSummary afresh and write an ExcludeType label:
''' Single, SingleRep or MultiRep, or Dup. Buttons four and five read only rows whose ExcludeType is
''' still null or empty, so rows labelled by an earlier step are left out of later ones.
''' </summary>
Public Class ClaimSummaryMaker
    ''' <summary>
    ''' Shared by the first two buttons; it is given this form through ProgForm when the form is
    ''' created.
    ''' </summary>
    Dim xClaims As New ClaimSummary With {.ProgForm = Me}
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        xClaims.CreateErrorString()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Passes the two picker values in order as the date range; nothing here checks that the
        ' first date comes before the second.
        xClaims.CreateClaimSummaryTable(DateTimePicker1.Value, DateTimePicker2.Value)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'CREATES A TABLE TO FIND EACH LINE OF A CLAIM THAT DIDNT CHANGE
        'AND MARKS THOSE CLAIM LINE TO EXCLUDE!
        Dim Count As Integer
        Dim con34 As New SqlClient.SqlConnection(My.Settings.conRENVATRO)
        Dim cmdSelect34, cmdSelect35 As String
        Dim ds34 As New DataSet
        Dim sda34, sda35 As SqlClient.SqlDataAdapter
        Dim sb34 As SqlClient.SqlCommandBuilder
        ' Returns claims with exactly one header row in View_12; their IDs serve as an in-memory
        ' lookup table below.
        cmdSelect34 = "Select ClaimID from View_12 Group by ClaimID Having Count(FK_ClaimHeaderID) = 1"
        sda34 = New SqlClient.SqlDataAdapter(cmdSelect34, con34)
        sda34.Fill(ds34, "OnceOffClaims")
        Dim UpperBound As Integer = ds34.Tables("OnceOffClaims").Rows.Count
        cmdSelect35 = "Select * from WH.ClaimSummary Order by ClaimID"
        sda35 = New SqlClient.SqlDataAdapter(cmdSelect35, con34)
        sb34 = New SqlClient.SqlCommandBuilder(sda35)
        ' FillSchema loads column and key information before Fill so the later Update can match
        ' edited rows, and the command builder derives the UPDATE from the select on sda35.
        sda35.FillSchema(ds34, SchemaType.Source, "ClaimSummary")
        sda35.Fill(ds34, "ClaimSummary")

        If ds34.Tables("ClaimSummary").Rows.Count = 0 Then Exit Sub
        ' The value is replaced on the first pass anyway.
        Dim xClaimID As String = ds34.Tables("ClaimSummary").Rows(0).Item("ClaimID")
        For Each findrow As DataRow In ds34.Tables("ClaimSummary").Rows
            xClaimID = findrow.Item("ClaimID")
            Dim sfindExpression As Object = "ClaimID = '" & xClaimID & "'"
            Dim foundRows() As DataRow
            ' A match means this claim had a single header, so every WH.ClaimSummary row of that
            ' claim is labelled Single and counted.
            foundRows = ds34.Tables("OnceOffClaims").Select(sfindExpression)
            If foundRows.Length > 0 Then
                findrow.Item("ExcludeType") = "Single"
                Count += 1
            End If
            foundRows = Nothing
        Next
        ' Writes back only the rows changed in the loop; Count in the message is a number of rows,
        ' not claims.
        sda35.Update(ds34, "ClaimSummary")
        MsgBox("Done Records " & Count)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim con34 As New SqlClient.SqlConnection(My.Settings.conRENVATRO)
        Dim cmdSelect35 As String
        Dim ds34 As New DataSet
        Dim sda35 As SqlClient.SqlDataAdapter
        Dim sb34 As SqlClient.SqlCommandBuilder
        ' Ordering by claim then header keeps each header's rows together, which the run counting
        ' below depends on.
        cmdSelect35 = "Select * from WH.ClaimSummary where ExcludeType is null or ExcludeType = '' Order by ClaimID, FK_ClaimHeaderID"
        sda35 = New SqlClient.SqlDataAdapter(cmdSelect35, con34)
        sb34 = New SqlClient.SqlCommandBuilder(sda35)
        sda35.FillSchema(ds34, SchemaType.Source, "ClaimSummary")
        sda35.Fill(ds34, "ClaimSummary")
        Dim UpperBound As Integer = ds34.Tables("ClaimSummary").Rows.Count
        Dim xNoList As New ArrayList
        Dim xMainList As New ArrayList
        If UpperBound = 0 Then Exit Sub
        ' Seeds the previous-row values from row 0.
        Dim Claim As String = ds34.Tables("ClaimSummary").Rows(0).Item("ClaimID")
        Dim Line As Integer = ds34.Tables("ClaimSummary").Rows(0).Item("FK_ClaimHeaderID")
        Dim InstanceNo As Integer = ds34.Tables("ClaimSummary").Rows(0).Item("InstanceNo")
        Dim xx As New ArrayList
        Dim Value1, Value2 As String()
        Dim xlValue As Integer
        ' Builds one Claim|Header|RowCount entry per run of equal claim and header; row 0 matches
        ' the seeds, so counting starts at 1. Example: rows (C1,10),(C1,10),(C1,11) give C1|10|2,
        ' and the final add gives C1|11|1.
        For x = 0 To ds34.Tables("ClaimSummary").Rows.Count - 1
            If Claim = ds34.Tables("ClaimSummary").Rows(x).Item("ClaimID") Then
                If Line = ds34.Tables("ClaimSummary").Rows(x).Item("FK_ClaimHeaderID") Then
                    xlValue += 1
                Else
                    xx.Add(Claim & "|" & Line & "|" & xlValue)
                    xlValue = 1
                End If
            Else
                ' When the claim changes, the entry is written with InstanceNo from row 0 in the
                ' middle field and the count restarts at 1.
                xx.Add(Claim & "|" & InstanceNo & "|" & xlValue)
                xlValue = 1
            End If
            Claim = ds34.Tables("ClaimSummary").Rows(x).Item("ClaimID")
            Line = ds34.Tables("ClaimSummary").Rows(x).Item("FK_ClaimHeaderID")
        Next
        ' Adds the last run, which the loop never closes itself.
        xx.Add(Claim & "|" & Line & "|" & xlValue)
        For x = 0 To xx.Count - 2
            Value1 = xx.Item(x).ToString.Split("|")
            Value2 = xx.Item(x + 1).ToString.Split("|")
            Dim Flag As Boolean = True
            ' Only neighbouring entries of the same claim with equal row counts are examined; the
            ' counts are compared as text.
            If Value1(0) = Value2(0) And Value1(2) = Value2(2) Then
                Dim xds As New DataView
                ' Holds every unmarked row of the claim, sorted by tariff code then header, so
                ' rows are taken in pairs 0-1, 2-3 and so on.
                xds = New DataView(ds34.Tables("ClaimSummary"), "ClaimID  = '" & Value1(0) & "'", "TariffCode, FK_ClaimHeaderID", DataViewRowState.CurrentRows)
                Dim xtarcode As String = ""
                Dim xCount As Integer = xds.Count
                ' xjVal starts at 0 for each matching pair.
                Dim xjVal As Integer = 0
                Dim xAction As Integer
                For j = 0 To xCount - 1
                    xjVal += 1
                    ' xjVal alternates 1,2, so this test only matters on odd j, where it compares
                    ' row j with row j-1; the first equal pair sets Flag False. Example: codes
                    ' A,A,B,C give Flag False; A,B,A,B leave it True.
                    If Not String.IsNullOrEmpty(xtarcode) And xtarcode = xds.Item(j).Item("TariffCode") And Flag = True And xjVal = 2 Then
                        Flag = False
                    End If
                    If j + 1 < xCount Then
                        ' xtarcode is read from row j, so at the next step it holds the previous
                        ' row's code.
                        xtarcode = xds.Item(j).Item("TariffCode")
                    End If
                    If xjVal = 2 Then
                        xjVal = 0
                    End If
                    ' After the loop, xAction holds the header of the view's last row, which is
                    ' the only row the update below labels.
                    xAction = xds.Item(j).Item("FK_ClaimHeaderID")
                Next
                ' Each update opens and closes the connection itself and leaves the DataSet
                ' unchanged, so later pairs for the same claim see the same view.
                If Flag = False Then
                    Dim sUpdate As String = "Update WH.ClaimSummary Set ExcludeType = 'SingleRep' where ClaimID = @ClaimID and FK_ClaimHeaderID = @HeaderID"
                    Dim cmd4 As New SqlClient.SqlCommand(sUpdate, con34)
                    cmd4.Parameters.AddWithValue("@ClaimID", Value1(0))
                    cmd4.Parameters.AddWithValue("@HeaderID", xAction)
                    con34.Open()
                    cmd4.ExecuteNonQuery()
                    con34.Close()
                Else
                    Dim sUpdate As String = "Update WH.ClaimSummary Set ExcludeType = 'MultiRep' where ClaimID = @ClaimID and FK_ClaimHeaderID = @HeaderID"
                    Dim cmd4 As New SqlClient.SqlCommand(sUpdate, con34)
                    cmd4.Parameters.AddWithValue("@ClaimID", Value1(0))
                    cmd4.Parameters.AddWithValue("@HeaderID", xAction)
                    con34.Open()
                    cmd4.ExecuteNonQuery()
                    con34.Close()
                End If
            End If
        Next
        MessageBox.Show("Done")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim Count As Integer
        Dim con34 As New SqlClient.SqlConnection(My.Settings.conRENVATRO)
        Dim cmdSelect35 As String
        Dim ds34 As New DataSet
        Dim sda35 As SqlClient.SqlDataAdapter
        Dim sb34 As SqlClient.SqlCommandBuilder
        ' Sorting by claim, tariff code and then header places a claim's repeated tariff codes
        ' next to each other.
        cmdSelect35 = "Select * from WH.ClaimSummary where ExcludeType is null or ExcludeType = '' Order by ClaimID, TariffCode, FK_ClaimHeaderID"
        sda35 = New SqlClient.SqlDataAdapter(cmdSelect35, con34)
        sb34 = New SqlClient.SqlCommandBuilder(sda35)
        sda35.FillSchema(ds34, SchemaType.Source, "ClaimSummary")
        sda35.Fill(ds34, "ClaimSummary")
        Dim UpperBound As Integer = ds34.Tables("ClaimSummary").Rows.Count
        Dim xClaim As String
        Dim xLine As Integer
        Dim xTar As String
        If UpperBound = 0 Then Exit Sub
        xClaim = ds34.Tables("ClaimSummary").Rows(0).Item("ClaimID")
        xLine = ds34.Tables("ClaimSummary").Rows(0).Item("FK_ClaimHeaderID")
        ' Tariff codes are compared after passing through MNS.
        xTar = MNS(ds34.Tables("ClaimSummary").Rows(0).Item("TariffCode"))
        For i = 0 To UpperBound - 2
            ' Row i is marked Dup when the next row has the same claim and tariff code but a
            ' different header, so in such a run every row but the last is marked. Example:
            ' (C1,10,T),(C1,11,T),(C1,12,T) marks the first two; (C1,10,T),(C1,10,T) marks none.
            If xClaim = ds34.Tables("ClaimSummary").Rows(i + 1).Item("ClaimID") And _
                xLine <> ds34.Tables("ClaimSummary").Rows(i + 1).Item("FK_ClaimHeaderID") And xTar = MNS(ds34.Tables("ClaimSummary").Rows(i + 1).Item("TariffCode")) Then
                ds34.Tables("ClaimSummary").Rows(i).Item("ExcludeType") = "Dup"
                Count += 1
            End If
            ' The compared values come from row i+1, so at the next step they hold the previous
            ' row's values; a row already marked still seeds the next comparison.
            xClaim = ds34.Tables("ClaimSummary").Rows(i + 1).Item("ClaimID")
            xLine = ds34.Tables("ClaimSummary").Rows(i + 1).Item("FK_ClaimHeaderID")
            xTar = MNS(ds34.Tables("ClaimSummary").Rows(i + 1).Item("TariffCode"))
        Next
        sda35.Update(ds34, "ClaimSummary")
        MsgBox("Done Records " & Count)
    End Sub
End Class
