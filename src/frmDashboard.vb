' Runs the dashboard: on load it fills the backup-age and member-number tables, sets a
' traffic-light control from the largest days-since-backup value, shows release notes from a
' resource and builds a three-row grid of latest update dates. GetEDIDate runs one query per grid
' row on its own connection and returns the field as text, which PopulateDataGridView turns back
' into a date to colour each row header. The export button refreshes the member-number table and
' writes it, cell by cell, into a new Excel workbook in the user's Documents folder.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Public Class frmDashboard
    Private Sub frmDashboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.AppStarting
        Me.ViewLastBackupTableAdapter.FillByITooth(Me.DsDashBoard.ViewLastBackup)
        Me.LstMemberNumbersTableAdapter.Fill(Me.DsDashBoard.lstMemberNumbers)

        ' Starts at 0, so no rows means a green light; a negative maximum matches no Case and
        ' leaves the light unchanged.
        Dim intMaxdays As Integer
        For Each dRow As DataRow In Me.DsDashBoard.ViewLastBackup
            If dRow.Item("Days_Since_Last_Backup") > intMaxdays Then
                intMaxdays = dRow.Item("Days_Since_Last_Backup")
            End If
        Next
        ' Example: days 0, 3 and 1 give a maximum of 3, which selects RedLight.
        Select Case intMaxdays
            Case 0
                UserControl11.SwitchLight = "GreenLight"
            Case 1
                UserControl11.SwitchLight = "YellowLight"
            Case Is > 1
                UserControl11.SwitchLight = "RedLight"
        End Select

        Dim strFullPath As String = System.AppDomain.CurrentDomain.BaseDirectory
        ' Any failure reading the resource is swallowed, leaving the box as it was.
        Try
            RichTextBox1.Text = My.Resources.rs_WhatsNew
        Catch ex As Exception
        End Try
        PopulateDataGridView()

        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Cursor = Cursors.WaitCursor
        ' Refills only the member list; the grid and the light are set once on load.
        Me.LstMemberNumbersTableAdapter.Fill(Me.DsDashBoard.lstMemberNumbers)
        Me.Cursor = Cursors.Arrow
    End Sub
    Private Sub PopulateDataGridView()
        Dim MyDate As String = GetEDIDate("Select Max(tLUPDate) as LastDate from tblMHCP", "LastDate")
        Dim rowBHF() As String = {"BHF update", MyDate}
        MyDate = GetEDIDate("Select Max(dLogDate) as LastDate from tblMemScheme", "LastDate")
        Dim rowMember() As String = {"Member Update", MyDate}
        MyDate = GetEDIDate("Select Max(dLogDate) as LastDate from tblMemOrthodontics", "LastDate")
        Dim rowOrtho() As String = {"Ortho update", MyDate}
        With DataGridView2.Rows
            .Add(rowBHF)
            .Add(rowMember)
            .Add(rowOrtho)
        End With

        For Each row As DataGridViewRow In DataGridView2.Rows
            Dim intTimeDiff As Integer
            ' A table with no dates yet (Max gives NULL) leaves its row header as it is.
            If CStr(row.Cells(1).Value) = "" Then Continue For
            Dim XdateFromDB As DateTime = row.Cells(1).Value
            ' DateDiff counts calendar-day boundaries crossed, so any time yesterday gives 1.
            intTimeDiff = DateDiff(DateInterval.Day, XdateFromDB, Now)

            ' With header visual styles on, WinForms ignores the header BackColor set below.
            DataGridView2.EnableHeadersVisualStyles = False
            ' 0 or 1 days gives green, 2 gives yellow because Case 2 matches before the >= 2 case,
            ' and 3 or more gives red. A future date matches no case.
            Select Case intTimeDiff
                Case 0, 1
                    row.HeaderCell.Value = "OK"
                    row.HeaderCell.Style.BackColor = Color.Green
                Case 2
                    row.HeaderCell.Value = "OK"
                    row.HeaderCell.Style.BackColor = Color.Yellow
                Case Is >= 2
                    row.HeaderCell.Value = "Overdue"
                    row.HeaderCell.Style.BackColor = Color.Red
            End Select

        Next
    End Sub
    ''' <summary>
    ''' Has no return type, so it returns Object: the text of the field from the last row read, or
    ''' Nothing when the query returns no rows.
    ''' </summary>
    Private Function GetEDIDate(ByVal sqlString As String, ByVal xValuefield As String)
        GetEDIDate = Nothing
        Dim connectionString As String = My.Settings.conRENVATRO.ToString
        Using connection As New SqlClient.SqlConnection(connectionString)
            connection.Open()
            Using command As New SqlClient.SqlCommand(sqlString, connection)
                Using reader = command.ExecuteReader()
                    If reader.HasRows Then
                        While reader.Read()
                            GetEDIDate = reader.Item(xValuefield).ToString()
                        End While
                    End If
                End Using
            End Using 'End Final Using Statement.
            connection.Close()
        End Using
    End Function

    Private Sub btn_Export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Export.Click
        Me.Cursor = Cursors.WaitCursor
        Me.LstMemberNumbersTableAdapter.Fill(Me.DsDashBoard.lstMemberNumbers)

        ' launch excel from VB 
        Dim xlApp = CreateObject("Excel.Application") ' this is during runtime
        Dim strPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' Year followed by month with no padding, so a single-digit month yields a five-character
        ' stamp.
        Dim strDate As String = Year(Date.Today).ToString & Month(Date.Today).ToString
        Dim i, j, col As Integer
        Try
        With xlApp
            'add a workbook with one sheet only
            .SheetsInNewWorkbook = 1
            .Workbooks.Add()
            .Worksheets(1).Select()

            'put the column names in the first row
            j = 1
            ' Row 1 holds the column names; Excel cells are 1-based, so column j is i + 1.
            For i = 0 To DsDashBoard.Tables("lstMemberNumbers").Columns.Count - 1
                .Cells(1, j).value = DsDashBoard.Tables("lstMemberNumbers").Columns(i).ColumnName
                .Cells(1, j).EntireRow.Font.Bold = True
                j = j + 1
            Next

            'put the data in the following cells
            j = 2 'start with 2nd row  because 1 - is the header
            col = 1
            Dim k As Integer
            ' Writes column by column, one COM call per cell, so time grows with rows times
            ' columns.
            For i = 0 To DsDashBoard.Tables("lstMemberNumbers").Columns.Count - 1
                j = 2

                For k = 0 To DsDashBoard.Tables("lstMemberNumbers").Rows.Count - 1
                    .Cells(j, col).Value = DsDashBoard.Tables("lstMemberNumbers").Rows(k).ItemArray(i)
                    j = j + 1
                Next
                col = col + 1

            Next
            ' With alerts off, SaveAs overwrites a file from the same month without a prompt.
            .Application.DisplayAlerts = False
            .ActiveCell.Worksheet.SaveAs(strPath & "\" & "MemberShipNumbers_" & strDate & ".xlsx")
            .Workbooks.Close()
        End With
        Finally
            ' Runs even if writing fails; the collects release COM references so the Excel process
            ' can exit.
            xlApp.DisplayAlerts = False
            xlApp.Quit()
            xlApp = Nothing
            GC.Collect()
            GC.WaitForPendingFinalizers()
        End Try
        Me.Cursor = Cursors.Arrow
        ' Reached only when the export finishes; an exception propagates after the Finally block
        ' instead.
        MessageBox.Show("Membership numbers was exported and saved as " & strPath & "\" & "MemberShipNumbers_" & strDate & ".xlsx")
    End Sub

    Private Sub Chart1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart1.Click

    End Sub
End Class
