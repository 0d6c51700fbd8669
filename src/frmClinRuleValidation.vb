' Runs selected clinical-rule checks over claim data from a checklist form, and holds helpers that
' write claim error rows and build batch query text. The batch number lives in the shared
' varBatchNo. Activating the form copies it into TextBox1, and validating TextBox1 while the form
' is visible copies it back, so the button handler, the error clear and the query builder all see
' one batch. The button handler can clear stored errors and can expand the first checklist item
' into all items. It then hands off to RunClinValidation, which maps each checked index to one or
' more ClinValidation_General calls on the conRENVATRO connection setting.
Imports System.Data.SqlClient
Imports System.Data
Imports System.Data.OleDb
Imports RunClinicalRuleValidation

Public Class frmClinRuleValidation

    Private Const q As String = "'"

    ''' <summary>
    ''' Order matters here: the optional error clear runs first, then the select-all, then the
    ''' checks, so new errors are written after old ones are gone.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim strType As String

        ' TextBox1 normally holds a batch number. Only the literal text PerScheme selects scheme
        ' mode, and any other text, including an empty box, means per batch.
        If TextBox1.Text = "PerScheme" Then
            strType = "PerScheme"
        Else
            strType = "PerBatch"
        End If

        Dim myIndex As Integer
        myIndex = CheckedListBox1.Items.Count

        '***Clear Errors from DB
        If ComboBox1.Text = "Yes" Then
            ' This keys on varBatchNo, not on TextBox1, so it relies on TextBox1_Validated having
            ' copied the box into varBatchNo. It runs only when ComboBox1 reads exactly Yes.
            TblClaimDetailTableAdapter1.UpdateClaimDtlErrors(varBatchNo)
        End If


        Dim y As Integer
        ' GetItemCheckState returns a CheckState, where 1 is Checked, so an Indeterminate item (2)
        ' does not select all. Item 0 has no Case in RunClinValidation, so it acts only as this
        ' switch. The call throws if the list has no items.
        y = CheckedListBox1.GetItemCheckState(0)

        '------------------------
        '2018-Jul-10 - auto-select all checkboxes if the main checkbox is checked
        'for once-off runs on the entire database
        '------------------------
        If y = 1 Then 'all is checked
            ' Uses the count read before the error clear. Checking item 0 again has no effect
            ' because it is already checked.
            For i As Integer = 0 To myIndex - 1
                CheckedListBox1.SetItemChecked(i, True)

            Next
        End If

        RunClinValidation(strType)


    End Sub


    Private Sub RunClinValidation(ByVal xType As String)

        ' CheckedIndices is walked in ascending order, so with all items checked the checks run
        ' for indices 1 to 8 in turn, each call returning before the next starts.
        For Each i As Integer In CheckedListBox1.CheckedIndices
            Dim myI As Integer
            myI = i.ToString

            Select Case myI
                Case Is = 1   '--Chck Age & Authority
                    ' Each branch resets its own bar to a 0 to 100 range at zero and makes it and
                    ' its label visible before any check is called.
                    ProgBar_Age.Minimum = 0
                    ProgBar_Age.Maximum = 100
                    ProgBar_Age.Value = 0
                    ProgBar_Age.Visible = True
                    Label2.Visible = True
                    If xType = "PerBatch" Then
                        ' Only this check uses the mode. Per batch it gets TextBox1.Text, per
                        ' scheme an empty string, while every other branch always passes
                        ' TextBox1.Text.
                        ClinValidation_General.ClinRuleTest_Age(My.Settings.conRENVATRO, TextBox1.Text, 0)
                    Else
                        ClinValidation_General.ClinRuleTest_Age(My.Settings.conRENVATRO, "", 0)
                    End If
                Case Is = 2 '--Check for Teeth Missing
                    ProgBar_MustTooth.Minimum = 0
                    ProgBar_MustTooth.Maximum = 100
                    ProgBar_MustTooth.Value = 0
                    ProgBar_MustTooth.Visible = True
                    Label8.Visible = True
                    ClinValidation_General.ClinRuleTest_MustHaveToothNo(My.Settings.conRENVATRO, TextBox1.Text, 0)
                Case Is = 3 '--Check Restrictions
                    ProgBar_Restrict.Minimum = 0
                    ProgBar_Restrict.Maximum = 100
                    ProgBar_Restrict.Value = 0
                    ProgBar_Restrict.Visible = True
                    Label7.Visible = True
                    ' The wait cursor covers all three restriction checks, which run one after
                    ' another in this order.
                    Cursor = Cursors.WaitCursor
                    ClinValidation_General.ClinRuleTest_CheckQtyUnits(My.Settings.conRENVATRO, TextBox1.Text, 0)
                    ClinValidation_General.ClinRuleTest_CheckMaxInHistory(My.Settings.conRENVATRO, TextBox1.Text, 0)
                    ClinValidation_General.ClinRuleTest_ExclusionTypes(My.Settings.conRENVATRO, TextBox1.Text, 0)
                    Cursor = Cursors.Arrow
                Case Is = 4 '--Check Reserved Teeth
                    '-'Reserved Teeth - should be renamed "What Tooth Should".
                    ProgBar_Res.Minimum = 0
                    ProgBar_Res.Maximum = 100
                    ProgBar_Res.Value = 0
                    ProgBar_Res.Visible = True
                    Label5.Visible = True
                    Cursor = Cursors.WaitCursor
                    ClinValidation_General.ClinRuleTest_CheckForValidTeeth(My.Settings.conRENVATRO, TextBox1.Text, 0)
                    Cursor = Cursors.Arrow
                Case Is = 5 '--Check Must Be With
                    ProgBar_MustBeWith.Minimum = 0
                    ProgBar_MustBeWith.Maximum = 100
                    ProgBar_MustBeWith.Value = 0
                    ProgBar_MustBeWith.Visible = True
                    Label10.Visible = True
                    Cursor = Cursors.WaitCursor
                    ClinValidation_General.ClinRuleTest_MustBeWith(My.Settings.conRENVATRO, TextBox1.Text, 0)
                    ' MsgBox blocks until it is dismissed, so any later checked index waits for
                    ' the user.
                    MsgBox("Done")
                    Cursor = Cursors.Arrow
                Case Is = 6   '--Check for Not Together
                    ProgBar_NotTogether.Minimum = 0
                    ProgBar_NotTogether.Maximum = 100
                    ProgBar_NotTogether.Value = 0
                    ProgBar_NotTogether.Visible = True
                    Label12.Visible = True
                    Cursor = Cursors.WaitCursor
                    ' Index 6 runs three not-together variants in sequence under one wait cursor.
                    ClinValidation_General.ClinRuleTest_NotTogetherInClaim(My.Settings.conRENVATRO, TextBox1.Text, 0)
                    ClinValidation_General.ClinRuleTest_NotTogether_WithTrailingPeriod(My.Settings.conRENVATRO, TextBox1.Text, 0)
                    ClinValidation_General.ClinRuleTest_NotTogether_WithOUTTrailingPeriod(My.Settings.conRENVATRO, TextBox1.Text, 0)
                    Cursor = Cursors.Arrow
                Case Is = 7
                    'Lab Tests
                    ProgBar_Lab.Minimum = 0
                    ProgBar_Lab.Maximum = 100
                    ProgBar_Lab.Value = 0
                    ProgBar_Lab.Visible = True
                    Label13.Visible = True
                    Label13.Text = "Validating ....."
                    '****
                    'newly developed procedure using rule tblValuelist1 - mapLabTestingValidation
                    'Changed on the 13-May-2013
                    Cursor = Cursors.WaitCursor
                    ' After the call returns, the Done box blocks as in index 5, and the cursor is
                    ' restored only once it is closed.
                    ClinValidation_General.NewLabTest(My.Settings.conRENVATRO, TextBox1.Text, 0, 0, Nothing, Nothing)
                    MsgBox("Done")
                    Cursor = Cursors.Arrow
                Case Is = 8
                    'Auth
                    ProgBar_Auth.Minimum = 0
                    ProgBar_Auth.Maximum = 100
                    ProgBar_Auth.Value = 0
                    ProgBar_Auth.Visible = True
                    ' For index 8 only its bar and label are shown, and no check is called.
                    Label9.Visible = True
            End Select

        Next
    End Sub

    ''' <summary>
    ''' Writes one error row for a claim detail. Existing rows for the same detail and code are
    ''' deleted first, so only the new row remains. nQty
    ''' is always 0, and the row is stamped with the current time, user and machine.
    ''' </summary>
    Private Sub UpdateByDetailID(ByVal xID As Integer, ByVal xErr As String, _
                                    ByVal xErrInfo As String, ByVal xErrID As Integer, _
                                                    ByVal xMsgCde As String, ByVal xHeaderID As Integer)


        Dim dst2 As New DataSet
        ' The connection is not opened here. Fill opens a closed connection itself and closes it
        ' again when done.
        Dim conn As New SqlConnection(My.Settings.conRENVATRO)
        Dim strSel As String
        Dim da As SqlDataAdapter
        Dim cb As SqlCommandBuilder
        Dim xCount As Integer

        strSel = "Select * from tblClaimErr Where FK_ClaimDetailID = @DetailID AND tErrCode = @ErrCode"

        da = New SqlDataAdapter(strSel, conn)
        da.SelectCommand.Parameters.AddWithValue("@DetailID", xID)
        ' If maps a Nothing code to an empty string, so the parameter always carries a value.
        da.SelectCommand.Parameters.AddWithValue("@ErrCode", If(xErr, ""))
        cb = New SqlCommandBuilder(da)

        dst2 = New DataSet
        da.Fill(dst2, "ErrTable")

        ' A count above zero is the only case in which the delete is issued. With no existing rows
        ' the insert runs straight away.
        xCount = dst2.Tables(0).Rows.Count

        If xCount > 0 Then
            TblClaimErrTableAdapter1.DeleteByID_Err(xID, xErr)
        End If

        '        FK_HeaderID, FK_ClaimDetailID, tErrNo, tErrCode, nQty, tErrInfo, tMsgCode, dDateIn, tUserName, tHostName

        TblClaimErrTableAdapter1.Insert(xHeaderID, xID, xErrID, xErr, 0, xErrInfo, xMsgCde, Now, My.User.Name, My.Computer.Name)

        ' The DataSet is only used for the count, so it is emptied and released once the insert is
        ' done.
        dst2.Clear()
        dst2.Dispose()

    End Sub

    ''' <summary>
    ''' Builds, but does not run, SQL text for the batch in varBatchNo and rule type xParm0, with
    ''' each single quote in a value doubled. There are three shapes: distinct rule rows for the
    ''' batch, the same narrowed to column xParm1 equal to xParm1Value, or detail rows limited to
    ''' listed tariff codes. xParm1 is inserted as written and must name a column of the joined
    ''' tables.
    ''' </summary>
    Private Function GetSQLstr(ByVal xParm0 As String, ByVal xTextBox2 As String, ByVal xParm1 As String, ByVal xParm1Value As String) As String

        'xParm0 = CRType
        'xParm1 = Tariff

        If xTextBox2 = "" Or IsDBNull(xTextBox2) Then

            ' An empty xParm1 means no extra column filter, but rows are still joined to rules by
            ' tariff code.
            If xParm1 = "" Then 'Not tariff based 
                'modified on the 15-May-2013: stipulation that a tariff must be present even though not used in proc 
                Return "SELECT Distinct dbo.tblClaimDetail.tTariffCode, tError_Clinical, tCRType, tParm1, tParm2, tParm3, " & _
                        "tParm4, tParm7, tParm8 " & _
                        "FROM  dbo.tblClaimDetail INNER JOIN " & _
                        "dbo.tblClaimHeader ON dbo.tblClaimDetail.FK_HeaderID = dbo.tblClaimHeader.id LEFT OUTER JOIN " & _
                        "dbo.tblClinRule ON dbo.tblClaimDetail.tTariffCode = dbo.tblClinRule.tTariffCode " & _
                        "WHERE (dbo.tblClaimHeader.tBatchNo = '" & Replace(varBatchNo, "'", "''") & "') AND (dbo.tblClinRule.tCRType = N'" & Replace(xParm0, "'", "''") & "')"

            Else 'Tariff Based
                ' Here xParm1 is placed unquoted in front of a quoted xParm1Value, for example
                ' tParm1 = 'X'.
                Return "SELECT Distinct tblClaimDetail.tTariffCode, tError_Clinical, tCRType, " & _
                        "tParm1, tParm2, tParm3, tParm4, tParm7, tParm8 " & _
                        "FROM  dbo.tblClaimDetail INNER JOIN " & _
                        "dbo.tblClaimHeader ON dbo.tblClaimDetail.FK_HeaderID = dbo.tblClaimHeader.id LEFT OUTER JOIN " & _
                        "dbo.tblClinRule ON dbo.tblClaimDetail.tTariffCode = dbo.tblClinRule.tTariffCode " & _
                        "WHERE (dbo.tblClaimHeader.tBatchNo = '" & Replace(varBatchNo, "'", "''") & "') AND (dbo.tblClinRule.tCRType = N'" & Replace(xParm0, "'", "''") & "') And " & xParm1 & " = '" & Replace(xParm1Value, "'", "''") & "'"

            End If

        Else
            'Has a list of reference values to look for

            Dim My As Object
            Dim i As Integer
            Dim numparts As Integer
            Dim CleanStr As String

            ' The list is read from TextBox2 and split on commas. For example, A1, B2 gives two
            ' parts, and after trimming the loop yields AND (tblClaimDetail.tTariffCode = 'A1' Or
            ' tblClaimDetail.tTariffCode = 'B2').
            My = Split(TextBox2.Text, ",")
            CleanStr = ""
            numparts = My.length

            CleanStr = " AND (tblClaimDetail.tTariffCode = "

            ' With more than one part, the OR chain is built. Otherwise the single part becomes
            ' one equality test.
            If numparts > 1 Then

                For i = 0 To numparts - 1
                    If i = 0 Then
                        CleanStr = CleanStr & "'" & Replace(Trim(My(i)), "'", "''") & "'"
                    End If
                    '
                    If i <> 0 Then
                        CleanStr = CleanStr & " Or tblClaimDetail.tTariffCode = '" & Replace(Trim(My(i)), "'", "''") & "'"
                    End If
                Next

                CleanStr = CleanStr & ")"

                ' This shape returns detail-level columns such as id, line number and dependant
                ' data instead of distinct rule rows, sorted by tariff code.
                Return "SELECT TOP (100) PERCENT dbo.tblClaimDetail.id, FK_HeaderID, nLineNo, tDepNo, dServIn, dbo.tblClaimDetail.tTariffCode, nDepAge, " & _
                        "dDepBirthdate, tError_Clinical, ImportBatchDescriptor, tCRType, tParm1, tParm2 " & _
                        "FROM  dbo.tblClaimDetail INNER JOIN " & _
                        "dbo.tblClaimHeader ON dbo.tblClaimDetail.FK_HeaderID = dbo.tblClaimHeader.id LEFT OUTER JOIN " & _
                        "dbo.tblClinRule ON dbo.tblClaimDetail.tTariffCode = dbo.tblClinRule.tTariffCode  " & _
                        "Where dbo.tblClaimHeader.tBatchNo = '" & Replace(varBatchNo, "'", "''") & "' AND (dbo.tblClinRule.tCRType = N'" & Replace(xParm0, "'", "''") & "')" & CleanStr & _
                        " ORDER BY dbo.tblClaimDetail.tTariffCode"
            Else
                ' The lone part is quoted, escaped and closed with the same bracket as the chain.
                CleanStr = CleanStr & "'" & Replace(CStr(My(0)), "'", "''") & "'"
                CleanStr = CleanStr & ")"

                Return "SELECT TOP (100) PERCENT dbo.tblClaimDetail.id, FK_HeaderID, nLineNo, tDepNo, dServIn, dbo.tblClaimDetail.tTariffCode, nDepAge, dDepBirthdate, " & _
                        "tError_Clinical, ImportBatchDescriptor, tCRType, tParm1, tParm2 " & _
                        "FROM  dbo.tblClaimDetail INNER JOIN " & _
                        "dbo.tblClaimHeader ON dbo.tblClaimDetail.FK_HeaderID = dbo.tblClaimHeader.id LEFT OUTER JOIN " & _
                        "dbo.tblClinRule ON dbo.tblClaimDetail.tTariffCode = dbo.tblClinRule.tTariffCode  " & _
                        "Where dbo.tblClaimHeader.tBatchNo = '" & Replace(varBatchNo, "'", "''") & "' AND (dbo.tblClinRule.tCRType = N'" & Replace(xParm0, "'", "''") & "')" & CleanStr & _
                        " ORDER BY dbo.tblClaimDetail.tTariffCode"

            End If

        End If

    End Function

    ''' <summary>
    ''' Len of Nothing is 0, so an unset batch leaves whatever the box already holds.
    ''' </summary>
    Private Sub frmClinRuleValidation_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If Len(varBatchNo) > 0 Then
            TextBox1.Text = varBatchNo
        End If
    End Sub

    ''' <summary>
    ''' Together with the Activated handler this keeps TextBox1 and varBatchNo in step, but only
    ''' writes back while the form is shown.
    ''' </summary>
    Private Sub TextBox1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Validated
        If Me.Visible = True Then
            varBatchNo = TextBox1.Text
        End If
    End Sub

    Private Sub frmClinRuleValidation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the distinct scheme list into the typed dataset before the form is first shown.
        Me.LstDistinctGenClaimSchemeTableAdapter1.Fill(Me.DsClinRules1.lstDistinctGenClaimScheme)

        Dim nowYear As String
        ' Defaults the range to the whole current year. The strings are parsed with the
        ' invariant culture.
        nowYear = Year(Now()).ToString
        Dim strDateFrom = "1-Jan-" & nowYear
        Dim strDateTo = "31-Dec-" & nowYear
        ' The d-MMM-yyyy pattern needs English month abbreviations. For year Y the pickers get 1
        ' January and 31 December of Y, both at midnight.
        DateTimePicker1.Value = Date.ParseExact(strDateFrom, "d-MMM-yyyy", System.Globalization.CultureInfo.InvariantCulture)
        DateTimePicker2.Value = Date.ParseExact(strDateTo, "d-MMM-yyyy", System.Globalization.CultureInfo.InvariantCulture)

    End Sub

End Class
