' Main MDI window that opens every child screen from its menu and controls which menu items a user
' can reach. Load shows the login dialog, reads the user's role, and calls CHeck4NewItems so any
' unregistered menu item is added to ControlsToRoles. It then applies role rows that hide or
' disable items, and after that applies ControlsToUsers rows that re-show and re-enable items, so
' a per-user grant overrides a role restriction. Most menu handlers set MdiParent, call Show, and
' then call FillActiveChildFormToClient to stretch the new child over the client area. Alt+N and
' Alt+C arrive as WM_HOTKEY either from the RegisterHotKey calls in Load or from ProcessCmdKey,
' and FormClosing logs the user off and unregisters the keys.
Imports System.Data.SqlClient

Friend Class RENVATRO_Main
    ''' <summary>
    ''' The ids passed here come back in a WM_HOTKEY message's WParam, and WndProc switches on them.
    ''' Load discards the return value, so HotKeysRegistered only means that neither call threw.
    ''' </summary>
    Public Declare Function RegisterHotKey Lib "User32.dll" _
(ByVal hwnd As IntPtr, _
                ByVal id As Integer, _
                ByVal fsModifiers As Integer, _
                ByVal vk As Integer) As Integer
    Public Declare Function UnregisterHotKey Lib "User32.dll" _
        (ByVal hwnd As IntPtr, ByVal id As Integer) As Integer

    ''' <summary>
    ''' 786 is the Windows WM_HOTKEY message number (0x0312).
    ''' </summary>
    Public Const WM_HOTKEY As Integer = 786
    ''' <summary>
    ''' Alt modifier flag for fsModifiers in RegisterHotKey.
    ''' </summary>
    Public Const MOD_ALT As Integer = 1

    ''' <summary>
    ''' Resizes whichever child is active at the moment of the call, so it only reaches a new form
    ''' if that form was shown as an MDI child first. With no active child, currentForm is Nothing
    ''' and the assignment below throws into the empty Catch, so nothing changes.
    ''' </summary>
    Public Sub FillActiveChildFormToClient()
        Dim currentForm As Form = Me.ActiveMdiChild
        Dim formBounds As Rectangle = Rectangle.Empty
        Try
            ' Scans the top-level controls for the MdiClient that hosts the children; if none is
            ' found, formBounds stays Rectangle.Empty.
            For Each ctrl As Control In Me.Controls
                If TypeOf (ctrl) Is MdiClient Then
                    formBounds = ctrl.ClientRectangle
                End If
            Next
            ' Client coordinates of the MdiClient start at 0,0, so the child is placed at the
            ' top-left and sized to the whole client area.
            currentForm.Bounds = formBounds
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsi_ManageValueLists_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsi_ManageValueLists.Click
        Dim xfrm As New frmValueList
        xfrm.MdiParent = Me
        xfrm.Show()
        ' Called after Show because the new form only becomes ActiveMdiChild once it is shown.
        Call FillActiveChildFormToClient()
    End Sub

    Private Sub tsi_ListAllHCP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsi_ListAllHCP.Click
        Dim frm As New HCPdll.frmHCPMainGrid
        frm.MdiParent = Me

        ' The Tag value is the only difference from ManageProvicersToolStripMenuItem_Click, which
        ' opens the same grid form without a Tag.
        frm.Tag = "ViewOnly"
        frm.Show()
        Call FillActiveChildFormToClient()

    End Sub

    Private Sub tsmiEditTariff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiEditTariff.Click
        Dim xfrm As New TariffDll.frmViewTariff_New()
        xfrm.MdiParent = Me
        xfrm.Show()
        Call FillActiveChildFormToClient()


    End Sub


    ''' <summary>
    ''' This handler does not call FillActiveChildFormToClient, so the tariff form opens at its own
    ''' size.
    ''' </summary>
    Private Sub tsmiAddTariff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiAddTariff.Click
        Dim xfrm As New TariffDll.frmAddTariff()
        xfrm.MdiParent = Me
        xfrm.Show()

    End Sub
    Private Sub ts_Claims_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Claims.Click
        Dim frm As New da_itoothproject_Claims.frmClaim
        ' The claim form receives "Add" through Tag. ts_BatchControl and ViewSearchClaims open
        ' other forms from the same claims assembly without this value.
        frm.Tag = "Add"
        frm.MdiParent = Me
        frm.Show()
        Call FillActiveChildFormToClient()


    End Sub

    Private Sub ts_RulesClinical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_RulesClinical.Click
        Dim frm As New frmClinRule
        frm.MdiParent = Me
        frm.Show()
        Call FillActiveChildFormToClient()

    End Sub

    Private Sub ts_RulesAdmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_RulesAdmin.Click
        Dim xfrm As New frmRuleMainGrid
        xfrm.MdiParent = Me
        ' Any exception from Show is swallowed without a message, and the resize below still runs
        ' on whatever child is active.
        Try
            xfrm.Show()
        Catch ex As Exception
        End Try
        Call FillActiveChildFormToClient()
    End Sub
    ''' <summary>
    ''' Same behaviour as ViewMembersToolStripMenuItem_Click: errors from Show are reported with the
    ''' full exception text instead of being swallowed.
    ''' </summary>
    Private Sub ts_MemberView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_MemberView.Click
        Dim Xfrm As New frmMemberSelectScheme
        Xfrm.MdiParent = Me
        Try
            Xfrm.Show()
        Catch ex As Exception
            MsgBox("The following error occured - " & ex.ToString)
        End Try
        Call FillActiveChildFormToClient()
    End Sub

    ''' <summary>
    ''' Same form and caption as AddNewMemberToolStripMenuItem_Click, but this handler does not
    ''' resize the new form.
    ''' </summary>
    Private Sub ts_MemberAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_MemberAdd.Click
        Dim xfrm As New frmMember

        xfrm.MdiParent = Me
        Try
            xfrm.Text = "Add New Member"
            xfrm.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RENVATRO_Main_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing through Application.Exit skips the log-off entry. Any other close reason logs it
        ' when the status label no longer holds the text compared here.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then
            If ToolStripStatusLabel1.Text <> "Not Logged on" Then
                Try
                    ' A failed log-off write is swallowed so that it cannot stop the window from
                    ' closing.
                    iToothSharedCode.Security.LogUserAction(My.MySettings.Default.conRENVATRO, "iTooth", My.User.Name, "LogOff")
                Catch ex As Exception

                End Try

            End If
        End If
        ' Only ids that Load registered are released. The ids 100 and 200 must match the ones used
        ' in Load and WndProc.
        If HotKeysRegistered Then
            UnregisterHotKey(Handle, 100)
            UnregisterHotKey(Handle, 200)
        End If


    End Sub

    ''' <summary>
    ''' Public counter that WndProc increments once for every message it processes, hotkey or not.
    ''' </summary>
    Public xCounter As Integer
    ''' <summary>
    ''' Set in Load only after both RegisterHotKey calls return without throwing. It controls
    ''' whether FormClosing unregisters the keys and whether ProcessCmdKey synthesises hotkey
    ''' messages.
    ''' </summary>
    Private HotKeysRegistered As Boolean

    ''' <summary>
    ''' Where User32's hotkeys can't be registered, Alt+N and Alt+C reach WndProc as WM_HOTKEY
    ''' with the ids Load would have registered.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        If Not HotKeysRegistered AndAlso (keyData = (Keys.Alt Or Keys.N) OrElse keyData = (Keys.Alt Or Keys.C)) Then
            ' Maps Alt+N to id 100 and Alt+C to id 200, then calls WndProc directly. For example,
            ' Alt+N builds a message with WParam 100, and WndProc opens frmNotes exactly as a real
            ' hotkey would.
            WndProc(Message.Create(Handle, WM_HOTKEY, New IntPtr(If(keyData = (Keys.Alt Or Keys.N), 100, 200)), IntPtr.Zero))
            ' Returning True marks the keystroke as handled, so it is not processed further by the
            ' form or its menu.
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Protected Overrides Sub WndProc(ByRef m As Message)

        If m.Msg = WM_HOTKEY Then
            ' WParam carries the id given to RegisterHotKey and is compared as its decimal string,
            ' so "100" and "200" must stay in step with the ids in Load and ProcessCmdKey.
            Select Case m.WParam.ToString
                Case "100"
                    Dim f As New frmNotes

                    If Me.ActiveMdiChild IsNot Nothing Then
                        ' The notes form is told where it was opened from. For an active child,
                        ' this is the form's ToString, which includes its type name and caption.
                        f.Tag = Me.ActiveMdiChild.ToString
                    Else
                        f.Tag = "MainWindow"
                    End If
                    ' The notes form has no MdiParent, so it opens as a separate top-level window
                    ' and is not resized.
                    f.Show()

                Case "200"
                    MessageBox.Show("You pressed ALT+C key combination")
            End Select
        End If
        ' The base procedure runs for every message, including hotkeys already handled above.
        MyBase.WndProc(m)

        xCounter = xCounter + 1
    End Sub
    ''' <summary>
    ''' Role number parsed from the signed-in identity in Load. It stays 0 when the user is not
    ''' authenticated, and it sets the threshold in the ControlstoRoles query.
    ''' </summary>
    Public CurrentRole As Integer
    Private Sub RENVATRO_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ButtonsEnabled As Boolean
        ToolStripStatusLabel1.Text = "Not logged on"
        ToolStripStatusLabel4.Text = ""

        ' Blocks until the login dialog closes; the authentication state read next comes from
        ' My.User after that dialog.
        LoginForm1.ShowDialog()
        ' The identity is held as Object so that its role member can be read late-bound below. If
        ' the identity type has no such member, the read fails at run time.
        Dim oIdentity As Object = My.User.CurrentPrincipal.Identity
        If My.User.IsAuthenticated Then

            ButtonsEnabled = False
            'Code below is the main code 
            If Not Debugger.IsAttached Then
                ' Deployment.CurrentVersion is only available when the application runs as a
                ' network deployment. Otherwise it throws, so this branch depends on the debugger
                ' check above.
                Me.Text = Me.Text & " Version - " & My.Application.Deployment.CurrentVersion.ToString
                ButtonsEnabled = False
            Else
                Me.Text = Me.Text & " Version - In Debug Mode"
                ButtonsEnabled = True
            End If

            Me.ToolStripStatusLabel1.Text = My.User.Name
            Dim s As String = CStr(oIdentity.role)


            ' The role text must be numeric and fit in an Integer. For example, "3" gives
            ' CurrentRole 3, while non-numeric text or a value above Integer.MaxValue throws and
            ' is not caught here.
            Me.CurrentRole = Long.Parse(s)
            Me.ToolStripStatusLabel4.Text = "Role: " & CStr(Me.CurrentRole)

        Else
            Me.ToolStripStatusLabel1.Text = "Guest"
            ' Disables every top-level control for a guest. Execution still continues to the
            ' permission queries below, with CurrentRole left at 0.
            For Each c As Control In Me.Controls
                Dim s As String = c.GetType.ToString
                c.Enabled = False
            Next
        End If
        'The following line causes an exception if the default.settings are set to user scope
        My.Settings.Reload()
        'To loop through all items in the menu strip and test thme against the security tables to see if 
        'there are any items that need to be added to the security table
        Call CHeck4NewItems()

        Dim sVersion As String = My.Application.Info.Version.ToString
        ' Label5 shows the assembly version, which is separate from the deployment version placed
        ' in the title bar.
        Label5.Text = sVersion

        Dim sSQL As String


        ' Selects restriction rows for every role numbered above the current one. For example,
        ' role 3 reads rows with FKRole 4, 5 and up, and each row's flags are applied to the menu
        ' item it names.
        sSQL = "Select * from ControlstoRoles where FKRole > " & Me.CurrentRole
        'Load controls to disable for the user role
        Dim conx As New SqlConnection(My.MySettings.Default.conRENVATRO)
        ' The adapter opens and closes the connection itself during Fill, so conx is never opened
        ' explicitly here.
        Dim da As New SqlDataAdapter(sSQL, conx)
        Dim ds As New DataSet
        da.Fill(ds, "Permissions")
        Dim Menu As New ToolStripMenuItem
        ' Tables(0) is "Permissions" because it is the first table filled into ds.
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            Try
                ' Which of SubMenuItem and SubSubMenuItem are empty decides the menu level. A NULL
                ' column yields "" through ToString, so NULL and empty strings are treated alike.
                If (String.IsNullOrEmpty(ds.Tables("Permissions").Rows(i)("SubMenuItem").ToString)) And (String.IsNullOrEmpty(ds.Tables("Permissions").Rows(i)("SubSubMenuItem").ToString)) Then
                    'MainMenu
                    Menu = Me.MenuStrip1.Items.Item(ds.Tables("Permissions").Rows(i)("MainMenuItem"))
                    ' Visible is set from the Invisible column and Enabled from the Disabled
                    ' column, each converted with CBool, exactly as stored.
                    Menu.Visible = CBool(ds.Tables("Permissions").Rows(i)("Invisible"))
                    Menu.Enabled = CBool(ds.Tables("Permissions").Rows(i)("Disabled"))
                End If

                If (Not String.IsNullOrEmpty(ds.Tables("Permissions").Rows(i)("SubMenuItem").ToString)) And (String.IsNullOrEmpty(ds.Tables("Permissions").Rows(i)("SubSubMenuItem").ToString)) Then
                    Dim Men As ToolStripMenuItem = Me.MenuStrip1.Items.Item(ds.Tables("Permissions").Rows(i)("MainMenuItem"))
                    Menu = Men.DropDownItems.Item(ds.Tables("Permissions").Rows(i)("SubMenuItem"))
                    Menu.Visible = CBool(ds.Tables("Permissions").Rows(i)("Invisible"))
                    Menu.Enabled = CBool(ds.Tables("Permissions").Rows(i)("Disabled"))
                End If
                ' A row with SubSubMenuItem filled but SubMenuItem empty matches none of the three
                ' branches and is ignored.
                If (Not String.IsNullOrEmpty(ds.Tables("Permissions").Rows(i)("SubMenuItem").ToString)) And Not (String.IsNullOrEmpty(ds.Tables("Permissions").Rows(i)("SubSubMenuItem").ToString)) Then
                    Dim Men As ToolStripMenuItem = Me.MenuStrip1.Items.Item(ds.Tables("Permissions").Rows(i)("MainMenuItem"))
                    Dim subMen As ToolStripMenuItem = Men.DropDownItems.Item(ds.Tables("Permissions").Rows(i)("SubMenuItem"))
                    Menu = subMen.DropDownItems(ds.Tables("Permissions").Rows(i)("SubSubMenuItem"))
                    Menu.Visible = CBool(ds.Tables("Permissions").Rows(i)("Invisible"))
                    Menu.Enabled = CBool(ds.Tables("Permissions").Rows(i)("Disabled"))
                End If
            Catch ex As Exception
            End Try
        Next

        'Now we add all allocated permissions of the user)
        sSQL = "Select * from ControlsToUsers where UserName = @UserName"
        Dim da2 As New SqlDataAdapter(sSQL, conx)
        da2.SelectCommand.Parameters.AddWithValue("@UserName", My.User.Name)
        ' Filled into the same DataSet as a second table, "UserPerm", and applied after the role
        ' loop, so these grants win over any role restriction.
        da2.Fill(ds, "UserPerm")
        For i As Integer = 0 To ds.Tables("UserPerm").Rows.Count - 1
            ' Every row shows and enables its top-level item, even when the row targets a deeper
            ' item, so the path down to that item is visible. No Try surrounds this loop, so a row
            ' naming a missing item raises out of Load.
            Menu = Me.MenuStrip1.Items.Item(ds.Tables("UserPerm").Rows(i)("MainMenuItem"))
            Menu.Visible = True
            Menu.Enabled = True
            If (Not String.IsNullOrEmpty(ds.Tables("UserPerm").Rows(i)("SubMenuItem").ToString)) Then
                Dim Men As ToolStripMenuItem = Me.MenuStrip1.Items.Item(ds.Tables("UserPerm").Rows(i)("MainMenuItem"))
                Menu = Men.DropDownItems.Item(ds.Tables("UserPerm").Rows(i)("SubMenuItem"))
                Menu.Visible = True
                Menu.Enabled = True
            End If
            ' A third-level grant needs SubMenuItem as well, because the item is found by walking
            ' main, sub and sub-sub names in turn.
            If (Not String.IsNullOrEmpty(ds.Tables("UserPerm").Rows(i)("SubSubMenuItem").ToString)) Then
                Dim Men As ToolStripMenuItem = Me.MenuStrip1.Items.Item(ds.Tables("UserPerm").Rows(i)("MainMenuItem"))
                Dim subMen As ToolStripMenuItem = Men.DropDownItems.Item(ds.Tables("UserPerm").Rows(i)("SubMenuItem"))
                Menu = subMen.DropDownItems(ds.Tables("UserPerm").Rows(i)("SubSubMenuItem"))
                Menu.Visible = True
                Menu.Enabled = True
            End If
        Next


        Try
            RegisterHotKey(Handle, 100, MOD_ALT, Asc("N"))	' Sets the shortcut keystroke to Alt-N
            RegisterHotKey(Handle, 200, MOD_ALT, Asc("C"))	' Sets the shortcut keystroke to Alt-C
            ' Reached only when neither call throws. The filtered Catch lets any other exception
            ' type propagate out of Load.
            HotKeysRegistered = True
        Catch ex As Exception When TypeOf ex Is EntryPointNotFoundException OrElse TypeOf ex Is DllNotFoundException
            ' No User32 here (Mono): ProcessCmdKey turns the same keys into WM_HOTKEY.
        End Try

        ' The menu strip is shown only after all role and user visibility rules have been applied.
        MenuStrip1.Visible = True

    End Sub


    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Clicking Label2 dismisses Panel1 by hiding it.
        Panel1.Visible = False
    End Sub

    Private Sub ts_GenImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_GenImport.Click
        Dim frm As New frmUpload

        frm.MdiParent = Me
        Try
            frm.Show()

        Catch ex As Exception

        End Try

        Call FillActiveChildFormToClient()
    End Sub

    Private Sub ts_GenClinValidation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_GenClinValidation.Click
        Dim frm As New frmClinRuleValidation
        frm.MdiParent = Me
        frm.Show()
        Call FillActiveChildFormToClient()

    End Sub

    Private Sub ManageMedicinesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManageMedicinesToolStripMenuItem.Click
        Dim frm As New frmMedMain
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub ts_LabProtocol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_LabProtocol.Click
        Dim frm As New frmLabPrtocol
        frm.MdiParent = Me
        Try
            frm.Show()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ts_MemberImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_MemberImport.Click
        ' Placeholder item that only shows an information message.
        MsgBox("This object is under developement pending file layouts", MsgBoxStyle.Information, "Under Construction")
    End Sub

    Private Sub ts_BatchControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_BatchControl.Click
        Dim frm As New da_itoothproject_Claims.frmBatchControl


        frm.MdiParent = Me
        Try
            frm.Show()
        Catch ex As Exception

        End Try
    
    End Sub

    Private Sub tsRep_ErrorperSchemeandDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsRep_rptSavings_002.Click
        Dim xfrm As New ITooth_Reports.rptViewerWin
        xfrm.MdiParent = Me
        Try

            ' The report viewer receives its report key through Tag. Three other handlers open the
            ' same viewer type with different keys.
            xfrm.Tag = "SavingRep"

            xfrm.Show()
        Catch ex As Exception

        End Try
        Call FillActiveChildFormToClient()
    End Sub

    Private Sub tsRep_rptSavings_003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsRep_rptSavings_003.Click
        'Code added here just for now while until mono changes are done for scaling of the report inside crystalviewer
        Dim xfrm As New rptViewerXX
        Try
            ' Unlike the rptViewerWin handlers, this viewer has no MdiParent, receives a
            ' path-style key, and shows errors to the user.
            xfrm.Tag = "/Reports/rptSavings_003"
            xfrm.Show()
        Catch ex As Exception
            MsgBox("An Exception has occurred" & ex.ToString)
        End Try

    End Sub

    Private Sub tsi_Momentum1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BatchReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchReportToolStripMenuItem.Click
        ' Menu item kept in place, but it only displays a message.
        MsgBox("This option has been removed due to Active Report licencing requirements")

    End Sub

    Private Sub ViewSearchClaimsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewSearchClaimsToolStripMenuItem.Click
        Dim xfrm As New da_itoothproject_Claims.frmClaimViewer

        xfrm.MdiParent = Me
        Try
            xfrm.Text = "Claim Viewer"

            xfrm.Show()
        Catch ex As Exception

        End Try
        Call FillActiveChildFormToClient()
    End Sub

    Private Sub ImportNewRatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_ImportReturn.Click
        Dim xFrm As New frmUploadReturns
        xFrm.MdiParent = Me
        Try
            xFrm.Show()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub EditClaimsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditClaimsToolStripMenuItem.Click
        Dim XFrm As New da_itoothproject_Claims.frmClaimEdit
        XFrm.MdiParent = Me
        Try
            XFrm.Show()
        Catch ex As Exception

        End Try
        FillActiveChildFormToClient()

    End Sub

    Private Sub BatchLettersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchLettersToolStripMenuItem.Click
        Dim frm As New frmBatchDocs
        frm.MdiParent = Me
        Try
            frm.Show()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub ts_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_About.Click
        Dim xF As New AboutBox1
        xF.Show()
    End Sub

    Private Sub PractionerByAmountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PractionerByAmountToolStripMenuItem.Click
        Dim xfrm As New ITooth_Reports.rptViewerWin
        xfrm.MdiParent = Me
        Try

            ' Same pattern as the savings report handler, with a different report key in Tag.
            xfrm.Tag = "PractionerByAmount"

            xfrm.Show()
        Catch ex As Exception

        End Try
        Call FillActiveChildFormToClient()

    End Sub

    Private Sub PractionerByDependantsSeenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PractionerByDependantsSeenToolStripMenuItem.Click
        Dim xfrm As New ITooth_Reports.rptViewerWin
        xfrm.MdiParent = Me
        Try
            xfrm.Tag = "PractionerByDependantsSeen"
            xfrm.Show()
        Catch ex As Exception

        End Try
        Call FillActiveChildFormToClient()

    End Sub

    Private Sub SavingsReportPerSchemeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavingsReportPerSchemeToolStripMenuItem.Click
        Dim xfrm As New ITooth_Reports.rptViewerWin
        xfrm.MdiParent = Me
        Try

            xfrm.Tag = "GenSavingRep"
            xfrm.Show()
        Catch ex As Exception

        End Try
        Call FillActiveChildFormToClient()

    End Sub

    Private Sub GoToReportSelectorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToReportSelectorToolStripMenuItem.Click
        Dim xfrm As New ITooth_Reports.frmReportSelector


        xfrm.MdiParent = Me
        xfrm.Show()
        Call FillActiveChildFormToClient()


    End Sub

    Private Sub ManageModifierCodesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManageModifierCodesToolStripMenuItem.Click
        Dim frm As New da_itoothproject_Claims.frmAddModifier
        frm.MdiParent = Me
        Try
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CreateReport(ByVal fileName As String)
    End Sub

    Private Sub PreviewReport(ByVal fileName As String)
    End Sub

    Private Sub WizardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WizardToolStripMenuItem.Click
        Dim fileName As String = "temp.repx"
        CreateReport(fileName)
        PreviewReport(fileName)
        Exit Sub

    End Sub

    Private Sub DesignerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignerToolStripMenuItem.Click
    End Sub

    Private Sub ClaimSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClaimSummaryToolStripMenuItem.Click
        ' Opened without an MdiParent, so it is a separate window and is not resized.
        Dim xForm As New ClaimSummaryMaker

        Try
            xForm.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ManagePAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManagePAToolStripMenuItem.Click
        Try
            ' The form is created inside the Try, so a failure during construction is swallowed as
            ' well.
            Dim xfrm As New iTooth_PreAuth.AppMainForm
            xfrm.MdiParent = Me
            xfrm.Show()
            FillActiveChildFormToClient()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkPAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkPAToolStripMenuItem.Click
        Try
            ' The progress indicator stays up while LinkPA runs on the UI thread. It is hidden in
            ' the Catch before the message box and again after the Try for the success path.
            ProgressBox.Visible = True

            RenvaTro_Class.LinkPA()
        Catch ex As Exception
            ProgressBox.Visible = False

            MsgBox("Oooops and error has occurred. Contact the system administrator " & vbNewLine & ex.Message, MsgBoxStyle.Information, "iTooth Error Message")

        End Try
        ProgressBox.Visible = False


    End Sub

    Private Sub ExitSystemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitSystemToolStripMenuItem.Click
        Dim yResponse As Integer
        ' OpenForms includes this main window, so a count of 1 means no other form is open.
        Dim nForms As Integer = My.Application.OpenForms.Count

        If nForms <= 1 Then
            Me.Close()
            Exit Sub
        End If
        ' The count in the message includes the main window. For example, the main window plus two
        ' children reads "You have 3 forms open".
        yResponse = MsgBox("You have " & nForms & " forms open.  Closing now will cause you to loose unsaved work", MsgBoxStyle.OkCancel, "iTooth Exit Message")
        ' MsgBox returns 1 for OK, so only OK closes the window. Me.Close goes through
        ' FormClosing, which logs the user off.
        If yResponse = 1 Then Me.Close()
    End Sub



    Private Sub SchemeImitationManagementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchemeImitationManagementToolStripMenuItem.Click
        Dim Frm As New frmSchemeLimit

        Try
            ' MdiParent is set inside the Try here, so a failure there is swallowed too.
            Frm.MdiParent = Me
            Frm.Show()
            Call FillActiveChildFormToClient()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DashboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DashboardToolStripMenuItem.Click
        Try
            Dim Frm As New frmDashboard
            Frm.MdiParent = Me
            Frm.Show()
        Catch ex As Exception

        End Try
        Call FillActiveChildFormToClient()

    End Sub

    Private Sub TariffGroupMaintenaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TariffGroupMaintenaceToolStripMenuItem.Click
        Try

            Dim Frm As New TariffDll.frmTariffGroup
            Frm.MdiParent = Me
            Frm.Show()
        Catch ex As Exception

        End Try
        Call FillActiveChildFormToClient()


    End Sub

    Private Sub AddNewMemberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewMemberToolStripMenuItem.Click
        Dim xfrm As New frmMember
        xfrm.MdiParent = Me
        Try
            xfrm.Text = "Add New Member"
            xfrm.Show()
        Catch ex As Exception

        End Try
        ' Same as ts_MemberAdd_Click except that this handler resizes the new form.
        Call FillActiveChildFormToClient()
    End Sub

    Private Sub ViewMembersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewMembersToolStripMenuItem.Click
        Dim Xfrm As New frmMemberSelectScheme
        Xfrm.MdiParent = Me
        Try
            Xfrm.Show()
        Catch ex As Exception
            MsgBox("The following error occured - " & ex.ToString)
        End Try
        Call FillActiveChildFormToClient()
    End Sub

    Private Sub CreateNewUsersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateNewUsersToolStripMenuItem.Click
        Dim xFrm As New frmUserNew
        ' Opened as a top-level window without a Tag. ts_ManUser_Click opens the same form with
        ' Tag "edit".
        xFrm.Show()
    End Sub
    ''' <summary>
    ''' Collects menu item names by level, removes every name that already has a ControlsToRoles row
    ''' at that level, and treats what remains as new. If anything remains, it lists those names and
    ''' then walks the whole menu inserting a row for each item. Every item at each level must be a
    ''' ToolStripMenuItem, because each For Each casts to that type.
    ''' </summary>
    Private Sub CHeck4NewItems()
        Dim ArrMain As New ArrayList
        Dim ArrSub As New ArrayList
        Dim ArrSubSub As New ArrayList
        ' These three loops run outside the Try, so an error here propagates to Load.
        For Each mnu As ToolStripMenuItem In Me.MenuStrip1.Items
            ArrMain.Add(mnu.Name)
            If mnu.HasDropDownItems Then
                For Each subMnu As ToolStripMenuItem In mnu.DropDownItems
                    ArrSub.Add(subMnu.Name)
                    If subMnu.HasDropDownItems Then
                        For Each SubSubMnu As ToolStripMenuItem In subMnu.DropDownItems
                            ArrSubSub.Add(SubSubMnu.Name)

                        Next
                    End If
                Next
            End If
        Next
        Dim conx As SqlConnection = Nothing
        Try
            ' The three queries split the table by level: main rows have a NULL SubMenuItem, sub
            ' rows a NULL SubSubMenuItem but a non-NULL SubMenuItem, and sub-sub rows a non-NULL
            ' SubSubMenuItem.
            Dim sSql As String = "Select * from ControlsToRoles Where SubMenuItem is Null"
            conx = New SqlConnection(My.MySettings.Default.conRENVATRO)
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter(sSql, conx)
            da.Fill(ds, "MainItems")
            For Each Main As DataRow In ds.Tables("MainItems").Rows
                Dim Val As String = Main("MainMenuItem")
                ' Names are compared without their parent, and Remove drops only the first match.
                ' For example, two main menus that each hold a sub item with the same name, with a
                ' single row for it, leave one copy in ArrSub, so it is reported as new.
                If ArrMain.Contains(Val) Then ArrMain.Remove(Val)
            Next
            'Subitems
            sSql = "Select * from ControlsToRoles Where SubSubMenuItem is Null and SubMenuItem is not Null"
            Dim da2 As New SqlDataAdapter(sSql, conx)
            da2.Fill(ds, "SubItems")
            For Each Sub1 As DataRow In ds.Tables("SubItems").Rows
                Dim Val As String = Sub1("SubMenuItem")
                If ArrSub.Contains(Val) Then ArrSub.Remove(Val)
            Next
            sSql = "Select * from ControlsToRoles Where SubSubMenuItem is not Null"
            Dim da3 As New SqlDataAdapter(sSql, conx)
            da3.Fill(ds, "SubSubItems")
            For Each SubSub As DataRow In ds.Tables("SubSubItems").Rows
                Dim Val As String = SubSub("SubSubMenuItem")
                If ArrSubSub.Contains(Val) Then ArrSubSub.Remove(Val)
            Next
            Dim sMessage As String = ""
            Dim nUpdate As Integer

            If ArrMain.Count > 0 Then
                nUpdate = ArrMain.Count
                For i As Integer = 0 To ArrMain.Count - 1
                    sMessage = sMessage & ArrMain(i).ToString & vbNewLine
                Next
            End If
            If ArrSub.Count > 0 Then
                nUpdate = nUpdate + ArrSub.Count
                For i As Integer = 0 To ArrSub.Count - 1
                    sMessage = sMessage & ArrSub(i).ToString & vbNewLine
                Next
            End If
            If ArrSubSub.Count > 0 Then
                nUpdate = nUpdate + ArrSubSub.Count
                For i As Integer = 0 To ArrSubSub.Count - 1
                    sMessage = sMessage & ArrSubSub(i).ToString & vbNewLine
                Next
            End If
            ' nUpdate is the total of names left at all three levels. For example, 1 main and 2
            ' sub names give 3, and the message lists those three names one per line.
            If nUpdate > 0 Then
                MsgBox("New menu items were found that are not included in the security system" & vbNewLine & sMessage)
                ' VALUES names no columns, so the six values must follow the table's column order:
                ' fixed 99, main, sub, sub-sub, display text, then fixed 1 and 1.
                sSql = "Insert into ControlstoRoles Values(99, "
                'Loop through all main items
                Dim sSubSql As String = "Insert into ControlstoRoles Values (99,"
                Dim sSubSubSql As String = "Insert into ControlstoRoles Values (99,"

                ' The connection is opened explicitly here because the commands below run directly
                ' rather than through an adapter; Dispose in Finally closes it.
                conx.Open()
                ' The insert pass walks every menu item, not only the names left in the lists. Any
                ' insert that fails is skipped by its own empty Catch.
                For Each mm As ToolStripMenuItem In Me.MenuStrip1.Items
                    sSql = sSql & "@MainItem, Null,Null,@ItemText, 1,1)"

                    Dim cmd As New SqlCommand(sSql, conx)
                    cmd.Parameters.AddWithValue("@MainItem", mm.Name)
                    cmd.Parameters.AddWithValue("@ItemText", mm.Text)
                    Try
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception

                    End Try
                    ' The parameter tail is appended to the prefix, so the prefix is restored
                    ' after each command. Without this, the next item's text would carry two
                    ' VALUES tails.
                    sSql = "Insert into ControlstoRoles Values (99,"
                    If mm.HasDropDownItems Then
                        For Each sm As ToolStripMenuItem In mm.DropDownItems
                            sSubSql = sSubSql & "@MainItem, @SubItem, Null, @ItemText, 1,1)"
                            Dim cmd1 As New SqlCommand(sSubSql, conx)
                            cmd1.Parameters.AddWithValue("@MainItem", mm.Name)
                            cmd1.Parameters.AddWithValue("@SubItem", sm.Name)
                            cmd1.Parameters.AddWithValue("@ItemText", sm.Text)
                            Try
                                cmd1.ExecuteNonQuery()
                            Catch ex As Exception

                            End Try

                            ' Same reset for the sub-item statement, done before any of this
                            ' item's sub-sub items are inserted.
                            sSubSql = "Insert into ControlstoRoles Values (99,"
                            If sm.HasDropDownItems Then
                                For Each sm2 As ToolStripMenuItem In sm.DropDownItems
                                    sSubSubSql = sSubSubSql & "@MainItem, @SubItem, @SubSubItem, @ItemText, 1,1)"
                                    Dim cmd2 As New SqlCommand(sSubSubSql, conx)
                                    cmd2.Parameters.AddWithValue("@MainItem", mm.Name)
                                    cmd2.Parameters.AddWithValue("@SubItem", sm.Name)
                                    cmd2.Parameters.AddWithValue("@SubSubItem", sm2.Name)
                                    cmd2.Parameters.AddWithValue("@ItemText", sm2.Text)
                                    Try
                                        cmd2.ExecuteNonQuery()
                                    Catch ex As Exception

                                    End Try
                                    ' Same reset for the sub-sub statement before the next sibling
                                    ' item.
                                    sSubSubSql = "Insert into ControlstoRoles Values (99,"
                                Next
                            End If
                        Next
                    End If
                Next
            End If
           
        Catch ex As Exception
            ' Any failure in the queries or the insert setup ends the whole update with this
            ' single message.
            MsgBox("Update of menu items did not happen due to connection errors")
        Finally
            ' Runs on both the success path and the error path, closing the connection if the
            ' insert pass opened it.
            If conx IsNot Nothing Then conx.Dispose()
        End Try

    End Sub

    Private Sub ts_ManUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_ManUser.Click
        Dim xfrm As New frmUserNew
        ' Tag "edit" is the only difference from CreateNewUsersToolStripMenuItem_Click, which
        ' opens the same form without a Tag.
        xfrm.Tag = "edit"
        xfrm.Show()
    End Sub

    Private Sub ts_Roles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Roles.Click
        Dim xfrm As New frmSecRoles
        xfrm.Show()

    End Sub

    Private Sub ts_ManGenRoles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_ManGenRoles.Click
        Dim xfrm As New frmSecControls2Roles
        xfrm.Show()
    End Sub

    Private Sub ManageProvicersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManageProvicersToolStripMenuItem.Click
        Dim frm As New HCPdll.frmHCPMainGrid
        frm.MdiParent = Me

        frm.Show()
        Call FillActiveChildFormToClient()

    End Sub

    Private Sub ts_ManUsrRoles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_ManUsrRoles.Click
        Dim xfrm As New frmSecControls2Users
        xfrm.Show()

    End Sub

    Private Sub PreAuthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreAuthToolStripMenuItem.Click

    End Sub

    Private Sub SetOrthoStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetOrthoStatusToolStripMenuItem.Click
        ' Wait cursor while the synchronous LinkOrtho call runs; the cursor is reset once the call
        ' returns.
        Me.Cursor = Cursors.WaitCursor
        RenvaTro_Class.LinkOrtho()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ts_AuthBatches_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_AuthBatches.Click
        Dim frm As New frmAuthViewer
        ' Authorisation viewer opened as an MDI child and stretched over the client area like the
        ' other child screens.
        frm.MdiParent = Me
        frm.Show()
        Call FillActiveChildFormToClient()
    End Sub
End Class
