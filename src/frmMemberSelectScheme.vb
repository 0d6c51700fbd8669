''' <summary>
''' Lets the user pick a scheme from a combo box, or type a member number, then loads the matching
''' tblMemScheme rows into DsMember1 and opens a frmMember MDI child under the main form. On load it
''' fills the scheme list and binds the combo only when rows exist. A Tag of "Select Member Number"
''' switches the form straight into member-number mode. Button1 sets xSchemeID and Button4 sets
''' xMemberNo before each fills tblMemScheme; the row count then decides whether a child opens.
''' </summary>
Public Class frmMemberSelectScheme
    Private Sub frmMemberSelectScheme_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim sErrAll As String = Nothing
        Try
            ' On a ConstraintException every table's row errors are collected, but sErrAll is
            ' overwritten each time, so only the last error found is shown.
            Me.TblSchemeTableTableAdapter1.FillByScheme(Me.DsMember1.tblSchemeTable)
        Catch ex As ConstraintException
            For Each table As DataTable In DsMember1.Tables
                Dim errors() As DataRow = table.GetErrors()
                For Each item As DataRow In errors
                    ' ... get error from row
                    sErrAll = item.RowError.ToString

                    ' ... get row's columns in error
                    Dim ColumnsInError() As DataColumn = item.GetColumnsInError()

                    ' Each column error replaces the row-level text stored just above.
                    For Each col As DataColumn In ColumnsInError
                        ' ... get error per column
                        sErrAll = item.GetColumnError(col)
                    Next
                Next
            Next
            MsgBox(ex.ToString & sErrAll)
        End Try

        With Me.DsMember1.tblSchemeTable
            ' With no scheme rows the combo is left unbound.
            If .Rows.Count > 0 Then
                Me.cbSchemeSelect.DataSource = Me.DsMember1.tblSchemeTable
                Me.cbSchemeSelect.ValueMember = "id"
                Me.cbSchemeSelect.DisplayMember = "tPickList"
            End If
        End With
        Me.Location = New Point(0, 0) 'forces the form to be aligned with the parent form(top)

        ' The caller sets Tag; reusing Button3's handler hides the scheme controls before the form
        ' is shown.
        If Me.Tag = "Select Member Number" Then
            Call Button3_Click(Me, e)
        End If

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Stored before the fill, which filters by this value.
        xSchemeID = cbSchemeSelect.SelectedValue
        Try
            Me.TblMemSchemeTableAdapter1.FillWithScheme(Me.DsMember1.tblMemScheme, xSchemeID)
        Catch ex As ConstraintException

        End Try
        ' Constraint errors from the fill are ignored here, so the row count alone decides the
        ' outcome.
        If Me.DsMember1.tblMemScheme.Rows.Count > 0 Then
            Dim NewMDIChild As New frmMember()
            'Set the Parent Form of the Child window.  
            NewMDIChild.MdiParent = RENVATRO_Main

            ' Display the new form.  
            Try
                NewMDIChild.Text = "View member records for selected Scheme"
                NewMDIChild.Show()
                ' Resizes the new child to the main form's client area, a step Button4 does not
                ' take.
                RENVATRO_Main.FillActiveChildFormToClient()
            Catch ex As Exception
                MsgBox("The following error occured - " & ex.ToString)
            End Try

            Me.Close()
        Else
            MsgBox("There are no members in this scheme")
            ' The form closes whether or not members were found.
            Me.Close()
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Label1.Visible = False
        Me.cbSchemeSelect.Visible = False
        Me.tb_FindMember.Visible = True
        Me.Label2.Visible = True
        Me.Button1.Visible = False
        ' Button4 takes Button1's spot, so the action button stays in the same place after the
        ' switch.
        Dim xX As Integer = Me.Button1.Location.X
        Dim xY As Integer = Me.Button1.Location.Y
        Me.Button4.Location = New Point(xX, xY)
        Me.Button4.Visible = True
        Me.Button3.Visible = False
        Me.tb_FindMember.Focus()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        xMemberNo = tb_FindMember.Text
        Me.TblMemSchemeTableAdapter1.FillByMemberNo(Me.DsMember1.tblMemScheme, xMemberNo)
        If Me.DsMember1.tblMemScheme.Rows.Count > 0 Then
            Dim NewMDIChild As New frmMember()
            Me.Label3.Visible = True
            'Set the Parent Form of the Child window.  
            NewMDIChild.MdiParent = RenvaTro_Main

            ' Display the new form.  
            Try
                NewMDIChild.Text = "View Specific member records"
                NewMDIChild.Show()
            Catch ex As Exception
                MsgBox("The following error occured - " & ex.ToString)
            End Try

            Me.Close()
        Else
            ' On no match the form stays open so another number can be tried.
            Me.Label3.Visible = True
            Me.Label3.Text = "A member with that number does not exists"
        End If
    End Sub


End Class
