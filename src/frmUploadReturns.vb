Imports System.Data.SqlClient
Imports System.IO

Public Class frmUploadReturns
    ''' <summary>
    ''' Holds the pipe-split fields of the last line with 7 or 8 fields that GetFileTotals read.
    ''' Field 2 is compared with the count of detail lines, and field 3 with the sum of their claim
    ''' amounts.
    ''' </summary>
    Public xTotalArray() As String
    ''' <summary>
    ''' GetFileTotals sets this flag, and ImportFile reads it straight afterwards; ImportFile only
    ''' goes on to the bulk insert when it is True.
    ''' </summary>
    Dim xFileOK As Boolean = False
    Public Shared xReturnFilesFolder As String
    Public Shared xIncomingFilesFolder As String
    Public Const q As String = "'"
    ''' <summary>
    ''' Both folders come from settings, except on the machine named CLAIMSSERVER, where fixed local
    ''' paths replace them. Every path built from these shared fields depends on this having run
    ''' first, so both button handlers call it before anything else.
    ''' </summary>
    Private Sub SetFolders()
        xReturnFilesFolder = My.Settings.ReturnFiles
        xIncomingFilesFolder = My.Settings.IncomingFiles
        If My.Computer.Name = "CLAIMSSERVER" Then
            xReturnFilesFolder = "C:\Downloads\MMSA Returns"
            xIncomingFilesFolder = "C:\Downloads\MMSA Incoming Files"
        End If
    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        SetFolders()
        ' Picking a file fires the FileOk handler, which puts the chosen path into TextBox1;
        ' Button1 later imports whatever path TextBox1 holds.
        OpenFileDialog1.InitialDirectory = xReturnFilesFolder
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        TextBox1.Text = OpenFileDialog1.FileName
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SetFolders()
        RichTextBox1.Visible = True
        ImportFile(TextBox1.Text.ToString)
     End Sub
    ''' <summary>
    ''' TextBox1.Text changes as the import moves on: first the chosen path, then the .dat path if a
    ''' zip was unzipped, then the clean file path once it is validated. The clean file is bulk
    ''' inserted and then deleted. xFileName keeps the path first chosen so that file can be backed
    ''' up and removed.
    ''' </summary>
    Private Sub ImportFile(ByVal xFileName As String)
        Dim xString As String = TextBox1.Text.ToString
        ' For "C:\Returns\abc.zip", the last element is "abc.zip", which is later used as the
        ' backup file name.
        Dim xArray = xString.Split("\"c, "/"c)
        Dim xlast As Integer
        xlast = xArray.length - 1
        Dim xShortFileName As String = xArray(xlast)
        Dim xImportFile As String
        If File.Exists(TextBox1.Text) Then

        Else
            MsgBox("The file does not exist")
            xFileOK = False
            Exit Sub
        End If
        Dim xUnzippedFileName As String = String.Empty
        RichTextBox1.Text = "Checking if file exists" & Chr(13) & Chr(10)
        RichTextBox1.Refresh()
        ' The extension test looks only at the last three characters and is case-sensitive, so
        ' only a lowercase "zip" ending takes this branch.
        If TextBox1.Text.Substring(Len(TextBox1.Text) - 3, 3) = "zip" Then
            UnzipFiles(TextBox1.Text)
            ' The .dat path is made by swapping the last three characters, so "C:\Returns\abc.zip"
            ' becomes "C:\Returns\abc.dat" in the same folder as the zip.
            xUnzippedFileName = TextBox1.Text.Substring(0, Len(TextBox1.Text) - 3) & "dat"
            TextBox1.Text = xUnzippedFileName
            RichTextBox1.Text = RichTextBox1.Text & "File is unzipped" & Chr(13) & Chr(10)
            RichTextBox1.Refresh()
        End If
        ' The clean file name uses today's short date with its slashes removed. CreateCleanFile
        ' builds the same name independently, so the two must stay in step.
        Dim xCleanFileName As String = "ReturnImport" & Date.Today.ToShortDateString & ".txt"
        xCleanFileName = xCleanFileName.Replace("/", "")
        xCleanFileName = xIncomingFilesFolder & "\" & xCleanFileName

        ' CreateCleanFile only appends, so a file left from an earlier run on the same day would
        ' otherwise pick up duplicate rows.
        If File.Exists(xCleanFileName) Then
            File.Delete(xCleanFileName)
        End If

        'Check that all lines are correctly formed and that the
        RichTextBox1.Text = RichTextBox1.Text & "Getting file totals" & Chr(13) & Chr(10)
        RichTextBox1.Refresh()
        GetFileTotals(TextBox1.Text)
        ' From here on TextBox1 points at the clean file, which is the file the bulk insert loads
        ' and the housekeeping deletes.
        If xFileOK = True Then
            TextBox1.Text = xCleanFileName
        Else
            MsgBox("This file could not be verified.  See error log for details")
            Exit Sub
        End If
        Try
            Dim TableName As String = "tblReturns"
            Dim dbquery As String
            Dim dbImport As String
            RichTextBox1.Text = RichTextBox1.Text & "Importing data into temporary tables" & Chr(13) & Chr(10)
            RichTextBox1.Refresh()
            ' BULK INSERT opens the path on the SQL Server side, so the incoming folder has to be
            ' reachable from the server. Single quotes are doubled so the path stays one literal.
            ' The pipe field terminator matches the lines CreateCleanFile writes.
            dbImport = "Bulk Insert " & TableName & " FROM '" & TextBox1.Text.Replace("'", "''") & "' WITH (Fieldterminator = '|', Rowterminator = '\n')"
            dbquery = "Delete from " & TableName
            Dim cnADO As New SqlConnection
            Dim cmdToExecute As New SqlCommand
            cnADO.ConnectionString = My.Settings.conRenvaTro
            cnADO.Open()
            cmdToExecute.Connection = cnADO

            'Insert new data into table
            Try
                cmdToExecute.CommandText = dbImport
                cmdToExecute.ExecuteNonQuery()
            Catch ex As SqlException
                MsgBox(ex.Message.ToString)
            End Try
            cnADO.Close()
            'Delete the temporary file that was used to import into SQL
            Try
                RichTextBox1.Text = RichTextBox1.Text & "Doing housekeeping" & Chr(13) & Chr(10)
                RichTextBox1.Refresh()
                File.Delete(TextBox1.Text)
                Dim xBackupFilestring As String = xIncomingFilesFolder & "\Backup\" & xShortFileName
                ' File.Copy here does not overwrite. If a backup with the same name exists, it
                ' throws into the catch below, and the original file is then left in place because
                ' the delete is skipped.
                File.Copy(xFileName, xBackupFilestring)
                'Copy the zip file to the backup folder and delete the zip file from the incoming folder
                File.Delete(xFileName)
            Catch ex As Exception
                MsgBox("Error in file backup process")


            End Try
        Catch ex As SqlException
            MsgBox(ex.ToString)

        End Try
        RichTextBox1.Text = RichTextBox1.Text & "Done" & Chr(13) & Chr(10)
        RichTextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Every entry in the archive is extracted into the return files folder, replacing existing
    ''' files silently. A ZipException only shows a message, so ImportFile carries on and
    ''' GetFileTotals then logs the failure to open the expected .dat file.
    ''' </summary>
    Public Shared Sub UnzipFiles(ByVal xFile As String)
        Dim xUnZipFolder As String = xReturnFilesFolder
        Try
            Using zip As Ionic.Zip.ZipFile = Ionic.Zip.ZipFile.Read(xFile)
                Dim e As Ionic.Zip.ZipEntry

                For Each e In zip


                    e.Extract(xReturnFilesFolder, Ionic.Zip.ExtractExistingFileAction.OverwriteSilently)

                Next
            End Using
        Catch ex As Ionic.Zip.ZipException
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lines with more than 19 pipe fields count as detail lines. Each is written to the clean
    ''' file, counted in y, and its field 8 is added to xClaimTotal. Lines with 7 or 8 fields are
    ''' stored as the totals line, and a line starting with "END|" stops the read. The counts are
    ''' then checked against the totals line, and xFileOK is set.
    ''' </summary>
    Private Sub GetFileTotals(ByVal xFile As String)
        Dim dbMessage As String
        Dim xString As String = String.Empty
        Dim xClaimTotal As Decimal
        Dim xEndFileFound As Boolean
        Dim xFileArray() As String = Nothing
        Dim xFile2() As String
        xEndFileFound = False
        xFile2 = xFile.Split("\"c, "/"c)
        'Open the file with a streamreader, read each line and move it to the new file.
        Dim path As String = xFile
        Dim i As Integer, y As Integer
        Try
            Using objReader As New StreamReader(path)
            Do
                xString = objReader.ReadLine
                If xString Is Nothing Then Exit Do
                xString = Trim(xString)
                xFileArray = xString.Split("|")
                i = i + 1
                If xFileArray.Length > 19 Then
                    CreateCleanFile(xString, xFile2(xFile2.length - 1))
                    y = y + 1
                    ' CDec throws on a non-numeric amount. The outer catch then logs the running
                    ' line number i and the text of that line, and marks the file as not OK.
                    xClaimTotal = xClaimTotal + CDec(xFileArray(8))
                Else
                    Console.WriteLine(xString)
                    If xFileArray.Length = 7 Or xFileArray.Length = 8 Then
                        Me.xTotalArray = xString.Split("|")
                    End If
                    If xString.ToUpper.StartsWith("END|") = True Then
                        'This is the End of File line so we should nbot create a new file
                        xEndFileFound = True
                    End If
                End If
            Loop Until xString Is Nothing = True Or xEndFileFound = True
            objReader.Close()
            End Using
            If xEndFileFound = True Then
                ' The string fields are converted implicitly for these comparisons. If no 7- or
                ' 8-field line was seen, xTotalArray is Nothing, so indexing it throws and the
                ' catch below logs the failure.
                If xTotalArray(3) = xClaimTotal And y = xTotalArray(2) Then
                    xFileOK = True
                Else
                    WriteErrorLog("The claim file " & xFile & " did not balance." & Chr(13) & Chr(10) & "Header number of lines = " & xTotalArray(2) & Chr(13) & Chr(10) & "Actual line numbers = " & y & Chr(13) & Chr(10) & "Header claim total = " & xTotalArray(3) & Chr(13) & Chr(10) & "Actual claim total = " & xClaimTotal)
                    xFileOK = False
                End If
            Else
                WriteErrorLog("Error in file " & xFile & " End of File was not found")
                xFileOK = False
            End If
        Catch ex As Exception
            WriteErrorLog("Error in file " & xFile & " at line number " & i & " Text Reader error" & Chr(13) & Chr(10) & xString & Chr(13) & Chr(10) & ex.Message.ToString)
            dbMessage = "Text reader error - " & xString & ex.Message
            xFileOK = False
        End Try
    End Sub
    ''' <summary>
    ''' Reshapes one detail line: drops its last character, forces a non-numeric or zero first field
    ''' to "0", puts "0|" in front, adds the original file name at the end, and appends the result
    ''' to today's clean file.
    ''' </summary>
    Public Shared Sub CreateCleanFile(ByVal xString As String, ByVal xOriginalFile As String)
        Dim xIncomingItoothReturns As String = "ReturnImport" & Date.Today.ToShortDateString & ".txt"
        xIncomingItoothReturns = xIncomingItoothReturns.Replace("/", "")
        xIncomingItoothReturns = xIncomingFilesFolder & "\" & xIncomingItoothReturns
        Try
            Dim xPosition As Integer
            Dim xStringlen As Integer
            Dim xNewstring As String
            Dim xLine As String
            Dim xArray As Object
            Dim xPipe As Integer
            Dim isMem As Boolean
            xNewstring = Trim(xString)
            xStringlen = Len(xNewstring)
            'Remove any extra | at the end of the line
            xNewstring = xNewstring.Substring(0, xStringlen - 1)

            'pad line number with zeros on the left
            xArray = xNewstring.Split("|")
            ' For example, "AB|123|..." is cut at its first pipe to "|123|..." and becomes
            ' "0|123|...".
            If IsNumeric(xArray(0)) = False Then
                'Shift start of the line by 1 so that we can insert the line number 
                xPipe = xNewstring.IndexOf("|")
                xNewstring = xNewstring.Substring(xPipe)
                'Insert a leading 0 as a line number
                xNewstring = "0" & xNewstring
            End If
            'Pad the member number with zeros on the left
            xArray = xNewstring.Split("|")
            Try
                ' A first field that converts to zero, or that CInt rejects (for example a number
                ' too large for an Integer), is also replaced with "0".
                isMem = CInt(xArray(0)) <> 0
            Catch ex As Exception

                isMem = False
            End Try
            If isMem = False Then
                xPipe = xNewstring.IndexOf("|")
                xNewstring = xNewstring.Substring(xPipe)
                xNewstring = "0" & xNewstring
            End If

            'Prepend a zero line number for any line that does not conform
            If xNewstring.StartsWith("|") Then
                xNewstring = "0" & xNewstring
            End If
            'Add the line number
            xNewstring = "0" & "|" & xNewstring
            'Add the original file name to the line
            xNewstring = xNewstring & "|" & xOriginalFile
            'if the file already exists then append this line to the end of the existing file
            If File.Exists(xIncomingItoothReturns) Then
                File.AppendAllText(xIncomingItoothReturns, Trim(xNewstring) & Chr(13) & Chr(10))
            Else
                File.AppendAllText(xIncomingItoothReturns, Trim(xNewstring) & Chr(13) & Chr(10))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Rethrowing sends the failure on to GetFileTotals, whose catch logs it and sets
            ' xFileOK to False.
            Throw
        End Try


    End Sub
    ''' <summary>
    ''' Each message is appended to ReturnLog.txt in the incoming folder, which is created on first
    ''' use. A failure to write only shows a message box.
    ''' </summary>
    Private Sub WriteErrorLog(ByVal xstring As String)
        Dim xincomingItoothReturns As String
        xincomingItoothReturns = "ReturnLog" & ".txt"
        xincomingItoothReturns = xincomingItoothReturns.Replace("/", "")
        xincomingItoothReturns = xIncomingFilesFolder & "\" & xincomingItoothReturns
        Try

            If File.Exists(xincomingItoothReturns) Then
                File.AppendAllText(xincomingItoothReturns, xstring & Chr(13) & Chr(10))
            Else
                File.AppendAllText(xincomingItoothReturns, xstring & Chr(13) & Chr(10))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


End Class
