Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Namespace ITooth_Reports
    ''' <summary>
    ''' Shows the report its Tag names (set by the opener before Show) as a local report whose data source is
    ''' that report's query. Savings are the line amounts of lines with errors.
    ''' </summary>
    Public Class rptViewerWin

        ''' <summary>Tag keyword and title of each report, in the order frmReportSelector lists them.</summary>
        Public Shared ReadOnly Titles As New Dictionary(Of String, String) From {
            {"SavingRep", "Clinical Errors per Scheme and Option"},
            {"PractionerByAmount", "Top 10 Practitioners by Amount"},
            {"PractionerByDependantsSeen", "Top 10 Practitioners by Dependants Seen"},
            {"GenSavingRep", "Savings Report per Scheme"}}

        ''' <summary>
        ''' Gives the practice name for the header aliased p. MAX picks one name when several
        ''' tblMHCP rows share the practice number, and gives NULL when none matches.
        ''' </summary>
        Private Const HCPName As String = "(SELECT MAX(c.tPracticeName) FROM tblMHCP c WHERE c.nPracNo = p.tPracticeNo) AS tPracticeName"
        ''' <summary>
        ''' A line counts as in error when bErr is non-zero or tError_Clinical is not empty. A line
        ''' with both columns NULL makes the test unknown, so it falls to the ELSE branch and counts
        ''' as clean.
        ''' </summary>
        Private Const GenErr As String = "(d.bErr <> 0 OR d.tError_Clinical <> '')"

        ''' <summary>
        ''' Keys match Titles. SavingRep takes only lines whose tError_Clinical is not empty, and
        ''' the LEFT JOIN with ISNULL counts 0 errors for lines with no tblClaimErr rows.
        ''' PractionerByAmount uses COUNT(DISTINCT p.id) because the join repeats each header once
        ''' per line. PractionerByDependantsSeen first takes distinct practice, member and dependant
        ''' triples, so a patient seen on several lines or claims counts once.
        ''' </summary>
        Private Shared ReadOnly Queries As New Dictionary(Of String, String) From {
            {"SavingRep", "SELECT s.tSchemeName, s.tOtionName, COUNT(*) AS nErrorLines, SUM(ISNULL(e.nErrors, 0)) AS nErrors, SUM(d.tLineAmt) AS mSaving " &
                "FROM tblClaimDetail d INNER JOIN tblClaimHeader h ON h.id = d.FK_HeaderID INNER JOIN tblSchemeTable s ON s.id = h.FK_SchemeID " &
                "LEFT OUTER JOIN (SELECT FK_ClaimDetailID, COUNT(*) AS nErrors FROM tblClaimErr GROUP BY FK_ClaimDetailID) e ON e.FK_ClaimDetailID = d.id " &
                "WHERE d.tError_Clinical <> '' GROUP BY s.tSchemeName, s.tOtionName ORDER BY s.tSchemeName, s.tOtionName"},
            {"PractionerByAmount", "SELECT TOP 10 p.tPracticeNo, " & HCPName & ", COUNT(DISTINCT p.id) AS nClaims, SUM(d.tLineAmt) AS mAmount " &
                "FROM tblClaimHeader p INNER JOIN tblClaimDetail d ON d.FK_HeaderID = p.id GROUP BY p.tPracticeNo ORDER BY SUM(d.tLineAmt) DESC"},
            {"PractionerByDependantsSeen", "SELECT TOP 10 p.tPracticeNo, " & HCPName & ", COUNT(*) AS nDependants " &
                "FROM (SELECT DISTINCT h.tPracticeNo, h.tMemberNo, d.tDepNo FROM tblClaimHeader h INNER JOIN tblClaimDetail d ON d.FK_HeaderID = h.id) p " &
                "GROUP BY p.tPracticeNo ORDER BY COUNT(*) DESC"},
            {"GenSavingRep", "SELECT s.tSchemeName, COUNT(*) AS nLines, SUM(d.tLineAmt) AS mClaimed, SUM(CASE WHEN " & GenErr & " THEN 1 ELSE 0 END) AS nErrorLines, " &
                "SUM(CASE WHEN " & GenErr & " THEN d.tLineAmt ELSE 0 END) AS mSaving " &
                "FROM tblClaimHeader h INNER JOIN tblClaimDetail d ON d.FK_HeaderID = h.id INNER JOIN tblSchemeTable s ON s.id = h.FK_SchemeID " &
                "GROUP BY s.tSchemeName ORDER BY s.tSchemeName"}}

        Private Sub rptViewerWin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Dim key As String = CStr(Me.Tag)
            ' With no Tag or an unknown key, the window opens with an empty viewer and its default
            ' caption.
            If key Is Nothing OrElse Not Queries.ContainsKey(key) Then Exit Sub
            ' The table and its report data source are both named by the key, which is the name
            ' the local report matches its dataset by.
            Dim t As New DataTable(key)
            Using con As New SqlConnection(My.Settings.conRENVATRO)
                ' Fill opens and closes the connection itself; the Using block disposes it
                ' afterwards.
                Call New SqlDataAdapter(Queries(key), con).Fill(t)
            End Using
            Me.Text = Titles(key)
            ReportViewer1.ProcessingMode = ProcessingMode.Local
            ReportViewer1.LocalReport.DisplayName = Titles(key)
            ' Clearing first leaves this query's table as the report's only data source.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource(key, t))
            ' RefreshReport renders the local report with the data just added.
            ReportViewer1.RefreshReport()
        End Sub
    End Class
End Namespace
