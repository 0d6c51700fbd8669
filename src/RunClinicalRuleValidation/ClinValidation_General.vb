Imports System.Data.SqlClient

Namespace Global.RunClinicalRuleValidation
    ''' <summary>
    ''' Clinical rule checks run by frmClinRuleValidation (global: that file has Imports RunClinicalRuleValidation).
    ''' Each takes the connection string, the batch (tblClaimHeader.tBatchNo or ImportBatchDescriptor, "" = all) and a claim
    ''' header id (0 = all), applies the tblClinRule rules of each line's tariff as frmClinRule saves them, and writes each
    ''' broken rule to tblClaimErr and tblClaimDetail (tError_Clinical, bErr = 1) with its message code. The patient is
    ''' the claim header's member number with the line's dependant number.
    ''' </summary>
    Public Class ClinValidation_General

        ''' <summary>Age (tParm1 age, tParm2 operator, tParm3 unit) on the service date (400); Req tParm2 "Yes" needs an authority code (409).</summary>
        Public Shared Sub ClinRuleTest_Age(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
            ForEachLine(conString, xDescriptor, xID, "Age", Sub(con, r)
                                                               If Not IsNumeric(r("tParm1")) OrElse IsDBNull(r("dServIn")) Then Return
                                                               Dim age As Double = AgeIn(r, S(r("tParm3"))), lim As Double = CDbl(r("tParm1")), ok As Boolean
                                                               If Double.IsNaN(age) Then Return
                                                               Select Case S(r("tParm2"))
                                                                   Case "<" : ok = age < lim
                                                                   Case ">" : ok = age > lim
                                                                   Case "=<" : ok = age <= lim
                                                                   Case "=>" : ok = age >= lim
                                                                   Case Else : ok = age = lim
                                                               End Select
                                                               If Not ok Then Err(con, r, r, Code(r, "400"), "Age Restricted - Patient must be " & S(r("tParm2")) & " " & S(r("tParm1")) & " " & S(r("tParm3")) & " (" & age & ")")
                                                           End Sub)
            ForEachLine(conString, xDescriptor, xID, "Req", Sub(con, r)
                                                               If S(r("tParm2")) = "Yes" AndAlso S(r("tAuthCode")) = "" Then Err(con, r, r, "409", "Authority required")
                                                           End Sub)
        End Sub

        ''' <summary>Req tParm1 "Yes": the line needs a tooth number (448).</summary>
        Public Shared Sub ClinRuleTest_MustHaveToothNo(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
            ForEachLine(conString, xDescriptor, xID, "Req", Sub(con, r)
                                                               If S(r("tParm1")) = "Yes" AndAlso S(r("tToothNo")) = "" Then Err(con, r, r, "448", "Tooth number required")
                                                           End Sub)
        End Sub

        ''' <summary>QtyRes without a period (tParm2 not a number): at most tParm1 units of the tariff per claim (417).</summary>
        Public Shared Sub ClinRuleTest_CheckQtyUnits(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
            ForEachLine(conString, xDescriptor, xID, "QtyRes", Sub(con, r)
                                                                  If Not IsNumeric(r("tParm1")) OrElse IsNumeric(r("tParm2")) Then Return
                                                                  Dim n As Decimal = U(r) + Others(con, r).Where(Function(o) SameClaim(o, r) AndAlso S(o("tTariffCode")) = S(r("tTariffCode")) AndAlso Before(o, r)).Sum(Function(o) U(o))
                                                                  If n > CDec(r("tParm1")) Then Err(con, r, r, Code(r, "417"), "Maximum " & S(r("tParm1")) & " per " & If(S(r("tParm4")) = "", "claim", S(r("tParm4"))))
                                                              End Sub)
        End Sub

        ''' <summary>QtyRes with a period: at most tParm1 units of the tariff every tParm2 tParm3, over the patient's history (417).</summary>
        Public Shared Sub ClinRuleTest_CheckMaxInHistory(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
            ForEachLine(conString, xDescriptor, xID, "QtyRes", Sub(con, r)
                                                                  If Not IsNumeric(r("tParm1")) OrElse Not IsNumeric(r("tParm2")) Then Return
                                                                  Dim start As Date = Back(D(r), r("tParm2"), r("tParm3"))
                                                                  Dim n As Decimal = U(r) + Others(con, r).Where(Function(o) S(o("tTariffCode")) = S(r("tTariffCode")) AndAlso Before(o, r) AndAlso D(o) > start).Sum(Function(o) U(o))
                                                                  If n > CDec(r("tParm1")) Then Err(con, r, r, Code(r, "417"), "Maximum " & S(r("tParm1")) & " every " & S(r("tParm2")) & " " & S(r("tParm3")))
                                                              End Sub)
        End Sub

        ''' <summary>TarPerType (tParm1 type, tParm8 tariffs): none of the tariffs on the same day and tooth (lines without teeth: same day) (484).</summary>
        Public Shared Sub ClinRuleTest_ExclusionTypes(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
            ForEachLine(conString, xDescriptor, xID, "TarPerType", Sub(con, r)
                                                                      Dim codes = Tariffs(r("tParm8")), mine = Teeth(r("tToothNo"))
                                                                      Dim o = Others(con, r).FirstOrDefault(Function(x) codes.Contains(S(x("tTariffCode"))) AndAlso D(x) = D(r) AndAlso (mine.Count = 0 OrElse Teeth(x("tToothNo")).Count = 0 OrElse mine.Intersect(Teeth(x("tToothNo"))).Any))
                                                                      If o IsNot Nothing Then Err(con, r, r, Code(r, "484"), S(r("tParm1")) & ": not with " & S(o("tTariffCode")) & " on the same day and tooth")
                                                                  End Sub)
        End Sub

        ''' <summary>Req tParm8 (valid teeth): every tooth of the line must be one of them (448).</summary>
        Public Shared Sub ClinRuleTest_CheckForValidTeeth(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
            ForEachLine(conString, xDescriptor, xID, "Req", Sub(con, r)
                                                               Dim valid = Teeth(r("tParm8"))
                                                               Dim bad = Teeth(r("tToothNo")).Where(Function(t) Not valid.Contains(t)).ToList
                                                               If valid.Count > 0 AndAlso bad.Count > 0 Then Err(con, r, r, "448", "Tooth " & String.Join(",", bad) & " not valid for " & S(r("tTariffCode")))
                                                           End Sub)
        End Sub

        ''' <summary>Other (tparm7 MW/MF/MWF, tParm8 tariffs, tParm1/2 period): one of the tariffs in the same claim (MW), before it within the period (MF), or either (MWF) (413).</summary>
        Public Shared Sub ClinRuleTest_MustBeWith(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
            ForEachLine(conString, xDescriptor, xID, "Other", Sub(con, r)
                                                                 Dim codes = Tariffs(r("tParm8")), kind As String = S(r("tparm7")), start As Date = Back(D(r), r("tParm1"), r("tParm2"))
                                                                 If codes.Count = 0 Then Return
                                                                 If Not Others(con, r).Any(Function(o) codes.Contains(S(o("tTariffCode"))) AndAlso ((kind <> "MF" AndAlso SameClaim(o, r)) OrElse (kind <> "MW" AndAlso D(o) <= D(r) AndAlso D(o) > start))) Then
                                                                     Err(con, r, r, Code(r, "413"), "Must be together with " & S(r("tParm8")))
                                                                 End If
                                                             End Sub)
        End Sub

        ''' <summary>Combo "NT-PCL": none of tParm8's tariffs in the same claim (443).</summary>
        Public Shared Sub ClinRuleTest_NotTogetherInClaim(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
            NotTogether(conString, xDescriptor, xID, "NT-PCL", Function(o, r, start) SameClaim(o, r))
        End Sub

        ''' <summary>Combo "NT-TP": none of tParm8's tariffs in the trailing tParm1 tParm2 up to the service date (443).</summary>
        Public Shared Sub ClinRuleTest_NotTogether_WithTrailingPeriod(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
            NotTogether(conString, xDescriptor, xID, "NT-TP", Function(o, r, start) D(o) > start AndAlso D(o) <= D(r))
        End Sub

        ''' <summary>Combo without a trailing period (tparm7 empty): none of tParm8's tariffs on the same day (443).</summary>
        Public Shared Sub ClinRuleTest_NotTogether_WithOUTTrailingPeriod(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
            NotTogether(conString, xDescriptor, xID, "", Function(o, r, start) D(o) = D(r))
        End Sub

        ''' <summary>
        ''' A lab code named in the "Lab Codes"/"Lab Add" rules (tParm8) of procedures needs one of those procedures in its claim;
        ''' a procedure's "Lab NT" codes may not be in its claim. Message code: the rule's, else 413 / 443.
        ''' </summary>
        Public Shared Sub NewLabTest(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer, ByVal xID2 As Integer, ByVal x1 As Object, ByVal x2 As Object)
            Using con As New SqlConnection(conString)
                con.Open()
                Dim labs = Query(con, "SELECT ID AS RuleID, tTariffCode, tParm8, tNormalMessage FROM tblClinRule WHERE tCRType IN ('Lab Codes', 'Lab Add')").AsEnumerable.ToList
                For Each r As DataRow In Lines(con, xDescriptor, xID, Nothing).Rows
                    Dim rules = labs.Where(Function(l) Tariffs(l("tParm8")).Contains(S(r("tTariffCode")))).ToList
                    If rules.Count > 0 AndAlso Not Others(con, r).Any(Function(o) SameClaim(o, r) AndAlso rules.Any(Function(l) S(l("tTariffCode")) = S(o("tTariffCode")))) Then
                        Err(con, r, rules(0), Code(rules(0), "413"), "Lab code without its procedure " & String.Join(",", rules.Select(Function(l) S(l("tTariffCode"))).Distinct))
                    End If
                Next
            End Using
            NotTogether(conString, xDescriptor, xID, Nothing, Function(o, r, start) SameClaim(o, r))
        End Sub

        ''' <summary>Combo rules whose tparm7 is kind (Nothing: "Lab NT" rules) against the patient's other lines that near accepts.</summary>
        Private Shared Sub NotTogether(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer, ByVal kind As String, ByVal near As Func(Of DataRow, DataRow, Date, Boolean))
            ForEachLine(conString, xDescriptor, xID, If(kind Is Nothing, "Lab NT", "Combo"), Sub(con, r)
                                                                                                If kind IsNot Nothing AndAlso S(r("tparm7")) <> kind Then Return
                                                                                                Dim codes = Tariffs(r("tParm8")), start As Date = Back(D(r), r("tParm1"), r("tParm2"))
                                                                                                Dim o = Others(con, r).FirstOrDefault(Function(x) codes.Contains(S(x("tTariffCode"))) AndAlso near(x, r, start) AndAlso (S(x("tTariffCode")) <> S(r("tTariffCode")) OrElse Before(x, r)))
                                                                                                If o IsNot Nothing Then Err(con, r, r, Code(r, "443"), "Not together with " & S(o("tTariffCode")) & " of " & Format(D(o), "dd-MMM-yyyy"))
                                                                                            End Sub)
        End Sub

        Private Shared Sub ForEachLine(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer, ByVal crType As String, ByVal check As Action(Of SqlConnection, DataRow))
            Using con As New SqlConnection(conString)
                con.Open()
                For Each r As DataRow In Lines(con, xDescriptor, xID, crType).Rows
                    check(con, r)
                Next
            End Using
        End Sub

        ''' <summary>The batch's claim lines, each with its tariff's rules of crType (Nothing: lines only).</summary>
        Private Shared Function Lines(ByVal con As SqlConnection, ByVal xDescriptor As String, ByVal xID As Integer, ByVal crType As String) As DataTable
            Return Query(con, "SELECT d.id, d.FK_HeaderID, h.tMemberNo, d.tDepNo, d.dServIn, d.tTariffCode, d.nUnits, d.tToothNo, d.tAuthCode, d.nDepAge, " &
                "COALESCE(d.dDepBirthdate, (SELECT MAX(g.dDOB) FROM GetDepDOB g WHERE g.tMemNumber = h.tMemberNo AND g.nDepId = d.tDepNo)) AS dDOB" &
                If(crType Is Nothing, " FROM tblClaimDetail d INNER JOIN tblClaimHeader h ON d.FK_HeaderID = h.id WHERE @p2 IS NULL",
                   ", r.ID AS RuleID, r.tParm1, r.tParm2, r.tParm3, r.tParm4, r.tparm7, r.tParm8, r.tNormalMessage FROM tblClaimDetail d " &
                   "INNER JOIN tblClaimHeader h ON d.FK_HeaderID = h.id INNER JOIN tblClinRule r ON r.tTariffCode = d.tTariffCode WHERE r.tCRType = @p2") &
                " AND (@p0 = '' OR h.tBatchNo = @p0 OR h.ImportBatchDescriptor = @p0) AND (@p1 = 0 OR h.id = @p1) ORDER BY d.dServIn, d.id", If(xDescriptor, ""), xID, crType)
        End Function

        ''' <summary>The patient's other claim lines (same member and dependant), the line itself left out.</summary>
        Private Shared Function Others(ByVal con As SqlConnection, ByVal r As DataRow) As List(Of DataRow)
            Return Query(con, "SELECT d.id, d.FK_HeaderID, d.tDepNo, d.dServIn, d.tTariffCode, d.nUnits, d.tToothNo FROM tblClaimDetail d INNER JOIN tblClaimHeader h ON d.FK_HeaderID = h.id " &
                "WHERE (h.tMemberNo = @p0 AND d.tDepNo = @p1) OR d.FK_HeaderID = @p2", r("tMemberNo"), r("tDepNo"), r("FK_HeaderID")).AsEnumerable.
                Where(Function(o) CLng(o("id")) <> CLng(r("id")) AndAlso Equals(o("tDepNo"), r("tDepNo"))).ToList
        End Function

        ''' <summary>One tblClaimErr row per line and code (tErrNo = the rule's ID), and the code added to tError_Clinical.</summary>
        Private Shared Sub Err(ByVal con As SqlConnection, ByVal r As DataRow, ByVal rule As DataRow, ByVal code As String, ByVal info As String)
            Dim ta As New Global.RenvaTro.dsClaimsTableAdapters.tblClaimErrTableAdapter With {.Connection = con}
            ta.DeleteByID_Err(CLng(r("id")), code)
            ta.Insert(CLng(r("FK_HeaderID")), CLng(r("id")), CInt(rule("RuleID")), code, 0, Left(info, 255), code, Now, Global.RenvaTro.My.User.Name, Global.RenvaTro.My.Computer.Name)
            Dim cur As String = S(Cmd(con, "SELECT tError_Clinical FROM tblClaimDetail WHERE id = @p0", r("id")).ExecuteScalar)
            If Not cur.Split(","c).Contains(code) Then cur = If(cur = "", code, cur & "," & code)
            Cmd(con, "UPDATE tblClaimDetail SET tError_Clinical = @p0, bErr = 1 WHERE id = @p1", Left(cur, 255), r("id")).ExecuteNonQuery()
        End Sub

        Private Shared Function AgeIn(ByVal r As DataRow, ByVal unit As String) As Double
            Dim sv As Date = CDate(r("dServIn")), n As Integer
            If IsDBNull(r("dDOB")) Then
                If Not IsNumeric(r("nDepAge")) Then Return Double.NaN
                Return CDbl(r("nDepAge")) * If(unit = "Days", 365, If(unit = "Weeks", 52, If(unit = "Months", 12, 1)))
            End If
            Dim dob As Date = CDate(r("dDOB"))
            Select Case unit
                Case "Days" : Return (sv - dob).Days
                Case "Weeks" : Return (sv - dob).Days \ 7
                Case "Months"
                    n = (sv.Year - dob.Year) * 12 + sv.Month - dob.Month
                    Return If(dob.AddMonths(n) > sv, n - 1, n)
            End Select
            n = sv.Year - dob.Year
            Return If(dob.AddYears(n) > sv, n - 1, n)
        End Function

        ''' <summary>The date n units before d; Date.MinValue when n is not a number.</summary>
        Private Shared Function Back(ByVal d As Date, ByVal n As Object, ByVal unit As Object) As Date
            If Not IsNumeric(n) Then Return Date.MinValue
            Select Case S(unit)
                Case "Weeks" : Return d.AddDays(-7 * CDbl(n))
                Case "Months" : Return d.AddMonths(-CInt(n))
                Case "Years" : Return d.AddYears(-CInt(n))
            End Select
            Return d.AddDays(-CDbl(n))
        End Function

        Private Shared Function SameClaim(ByVal o As DataRow, ByVal r As DataRow) As Boolean
            Return CLng(o("FK_HeaderID")) = CLng(r("FK_HeaderID"))
        End Function

        Private Shared Function Before(ByVal o As DataRow, ByVal r As DataRow) As Boolean
            Return D(o) < D(r) OrElse (D(o) = D(r) AndAlso CLng(o("id")) < CLng(r("id")))
        End Function

        Private Shared Function D(ByVal r As DataRow) As Date
            Return If(IsDBNull(r("dServIn")), Date.MinValue, CDate(r("dServIn")).Date)
        End Function

        Private Shared Function U(ByVal r As DataRow) As Decimal
            Return If(IsNumeric(r("nUnits")), CDec(r("nUnits")), 1D)
        End Function

        Private Shared Function Code(ByVal rule As DataRow, ByVal fallback As String) As String
            Return If(S(rule("tNormalMessage")) = "", fallback, S(rule("tNormalMessage")))
        End Function

        Private Shared Function S(ByVal o As Object) As String
            Return If(o Is Nothing OrElse IsDBNull(o), "", CStr(o).Trim)
        End Function

        Private Shared Function Tariffs(ByVal o As Object) As List(Of String)
            Return S(o).Split(","c).Select(Function(x) x.Trim).Where(Function(x) x <> "").ToList
        End Function

        Private Shared Function Teeth(ByVal o As Object) As List(Of String)
            Return S(o).Split({","c, " "c, ";"c, "/"c}, StringSplitOptions.RemoveEmptyEntries).ToList
        End Function

        Private Shared Function Cmd(ByVal con As SqlConnection, ByVal sql As String, ByVal ParamArray args() As Object) As SqlCommand
            Dim c As New SqlCommand(sql, con)
            For i As Integer = 0 To args.Length - 1
                c.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
            Next
            Return c
        End Function

        Private Shared Function Query(ByVal con As SqlConnection, ByVal sql As String, ByVal ParamArray args() As Object) As DataTable
            Dim t As New DataTable
            Call New SqlDataAdapter(Cmd(con, sql, args)).Fill(t)
            Return t
        End Function
    End Class
End Namespace
