Namespace ITooth_Reports
    ''' <summary>Lists the standard reports; Open (or a double click) shows the chosen one in rptViewerWin.</summary>
    Public Class frmReportSelector

        Private Sub frmReportSelector_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Titles.ToList gives key/value pairs: the list shows each Value (the title), and
            ' SelectedValue is the Key the viewer looks up.
            lstReports.DisplayMember = "Value"
            lstReports.ValueMember = "Key"
            lstReports.DataSource = rptViewerWin.Titles.ToList
        End Sub

        Private Sub btnOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpen.Click, lstReports.DoubleClick
            ' SelectedValue is Nothing when nothing is chosen, for example when the list is empty.
            If lstReports.SelectedValue Is Nothing Then Exit Sub
            Dim xfrm As New rptViewerWin
            xfrm.MdiParent = Me.MdiParent
            ' rptViewerWin's Load reads Tag to pick the query and title, so Tag is set before
            ' Show.
            xfrm.Tag = lstReports.SelectedValue
            xfrm.Show()
        End Sub
    End Class
End Namespace
