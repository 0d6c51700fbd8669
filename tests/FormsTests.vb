''' <summary>
''' Checks that the main window and every screen in the list can be created and disposed. Each type
''' is built through its parameterless constructor inside a Using block. A failure records the type
''' name and message and the loop moves on, so one run reports every screen that cannot be built.
''' </summary>
<TestFixture>
Public Class FormsTests
    ''' <summary>The main window and every screen its menu opens can be made.</summary>
    <Test>
    Public Sub MainWindowAndMenuScreensConstruct()
        Dim types() As Type = {GetType(RENVATRO_Main), GetType(AboutBox1), GetType(ClaimSummaryMaker), GetType(HCPdll.frmHCPMainGrid),
            GetType(ITooth_Reports.frmReportSelector), GetType(ITooth_Reports.rptViewerWin), GetType(TariffDll.frmAddTariff),
            GetType(TariffDll.frmTariffGroup), GetType(TariffDll.frmViewTariff_New), GetType(da_itoothproject_Claims.frmAddModifier),
            GetType(da_itoothproject_Claims.frmBatchControl), GetType(da_itoothproject_Claims.frmClaim), GetType(da_itoothproject_Claims.frmClaimEdit),
            GetType(da_itoothproject_Claims.frmClaimViewer), GetType(frmAuthViewer), GetType(frmBatchDocs), GetType(frmClinRule),
            GetType(frmClinRuleValidation), GetType(frmDashboard), GetType(frmLabPrtocol), GetType(frmMedMain), GetType(frmMember),
            GetType(frmMemberSelectScheme), GetType(frmNotes), GetType(frmRuleMainGrid), GetType(frmSchemeLimit), GetType(frmSecControls2Roles),
            GetType(frmSecControls2Users), GetType(frmSecRoles), GetType(frmUpload), GetType(frmUploadReturns), GetType(frmUserNew),
            GetType(frmValueList), GetType(iTooth_PreAuth.AppMainForm), GetType(rptViewerXX), GetType(frmAddRule), GetType(frmMemOrthoAdd)}
        Dim failed As New List(Of String)
        For Each t As Type In types
            Try
                Using f As Form = CType(Activator.CreateInstance(t), Form)
                End Using
            Catch ex As Exception
                ' Activator.CreateInstance wraps a constructor's exception in
                ' TargetInvocationException, so the inner exception holds the form's own error
                ' when there is one.
                failed.Add(t.Name & ": " & If(ex.InnerException, ex).Message)
            End Try
        Next
        ' All failures, one per line, become the assertion message.
        Assert.IsEmpty(failed, String.Join(vbLf, failed))
    End Sub
End Class
