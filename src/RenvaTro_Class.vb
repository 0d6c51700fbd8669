''' <summary>
''' Scales Windows Forms layouts from fixed design resolutions to the first screen, switches whole
''' control trees between read-only and editable, turns DBNull database values into defaults, and
''' runs SQL Server lookups and batch status updates. Change_Resolution derives separate width and
''' height factors against 1280x1024 and passes them to Resize_For_Resolution. That method scales
''' the form's direct children and their fonts, and calls Resize_Encapsulations to recurse into
''' containers; Get_Column_Size instead scales one value against an 800-pixel width. LinkPA and
''' LinkOrtho each open their own connection, load rows into a DataSet, change status columns in
''' memory and write them back through a command builder, and LinkPA also inserts link rows and
''' moves the main form's progress bar as it goes. Every method is Shared and keeps no state between
''' calls.
''' </summary>
Public Class RenvaTro_Class

    Private Const q = "'"
    ''' <summary>
    ''' Returns i_OrigSize multiplied by the first screen's width divided by 800, as text. On a
    ''' 1024-pixel-wide screen 100 becomes "128", and on a 1920-pixel one it becomes "240". The
    ''' product is a Single, so factors that do not divide evenly give fractional text formatted in
    ''' the current culture.
    ''' </summary>
    Public Shared Function Get_Column_Size(ByVal i_OrigSize As Integer) As String
        Try
            'Screen Resolution Function
            Dim allScreens() As Screen = Screen.AllScreens
            Dim i_NormalResolution, i_ActualResolution As Integer
            ' VB's / operator divides in floating point, so the factor keeps its fraction: 1024 /
            ' 800 gives 1.28, not 1.
            Dim f_SFX As Single

            'Assign the normal resolution variables
            i_NormalResolution = 800

            'Assign the actual resolution for the current monitor
            i_ActualResolution = CType(allScreens(0), Screen).Bounds.Width

            'Determine the resizing factor
            f_SFX = i_ActualResolution / i_NormalResolution

            'Resize the named control
            Get_Column_Size = (i_OrigSize * f_SFX).ToString

        Catch ex As Exception
            ' Any exception shows the method name in a message box and returns "10", whatever size
            ' was asked for.
            MsgBox("Error - " & Reflection.MethodBase.GetCurrentMethod().Name)
            Get_Column_Size = CStr(10)
        End Try

    End Function

    ''' <summary>
    ''' Does nothing when the first screen is exactly 1280x1024. Otherwise it computes independent X
    ''' and Y factors and scales the form's children through Resize_For_Resolution, and scales the
    ''' form itself too when b_ResizeForm is True. Each call multiplies the current sizes again, so
    ''' calling it twice on the same form scales it twice.
    ''' </summary>
    Public Shared Sub Change_Resolution(ByVal def_MyForm As Windows.Forms.Form, _
                                        ByVal b_ResizeForm As Boolean)
        ' Exceptions here are swallowed without any message, leaving whatever scaling had already
        ' been applied.
        Try
            'Screen Resolution Function
            Dim allScreens() As Screen = Screen.AllScreens
            Dim i_NormalResWidth, i_NormalResHeight, i_ActualResWidth, i_ActualResHeight As Integer
            Dim sin_SFX, sin_SFY As Single

            'If the screen resolution is the design one (1280x1024), then just leave everything as it is
            If CType(allScreens(0), Screen).Bounds.Height <> 1024 Or _
                CType(allScreens(0), Screen).Bounds.Width <> 1280 Then

                'Assign the normal resolution variables
                i_NormalResWidth = 1280
                i_NormalResHeight = 1024

                'Assign the actual resolution for the current monitor
                i_ActualResHeight = CType(allScreens(0), Screen).Bounds.Height
                i_ActualResWidth = CType(allScreens(0), Screen).Bounds.Width

                'Determine the resizing factor
                sin_SFX = i_ActualResWidth / i_NormalResWidth
                ' For a 1920x1080 screen the factors are 1.5 across and 1080 / 1024 ≈ 1.0547 down,
                ' so the two axes stretch by different amounts.
                sin_SFY = i_ActualResHeight / i_NormalResHeight

                ' Scales the form and centres it on the first screen. An 800x600 form on 1920x1080
                ' becomes 1200x633, then Left = (1920 - 1200) / 2 = 360 and Top = CInt((1080 -
                ' 633) / 2) = CInt(223.5) = 224, because CInt rounds halves to the even integer.
                If b_ResizeForm = True Then
                    'Reposition the form
                    def_MyForm.Width = CSng(def_MyForm.Width * sin_SFX)
                    def_MyForm.Height = CSng(def_MyForm.Height * sin_SFY)
                    def_MyForm.Left = CInt((CType(allScreens(0), Screen).Bounds.Width - def_MyForm.Width) / 2)
                    def_MyForm.Top = CInt((CType(allScreens(0), Screen).Bounds.Height - def_MyForm.Height) / 2)
                End If

                'Resize the named control
                Resize_For_Resolution(sin_SFX, sin_SFY, def_MyForm)
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Scales every child of a container by the given factors and recurses into Panel, GroupBox,
    ''' UserControl and Label children, so nested layouts grow or shrink with their parents; other
    ''' child types are scaled but not descended into. Unlike Resize_For_Resolution it leaves fonts
    ''' alone, and it has no DataGridView or TabControl branch, so those take the final branch when
    ''' nested. Each recursive call has its own Try, so a failure inside one child container shows a
    ''' message and the parent loop carries on with the next sibling.
    ''' </summary>
    Public Shared Sub Resize_Encapsulations(ByVal cc_Controls As Windows.Forms.Control, _
                                            ByVal sin_SFX As Single, _
                                            ByVal sin_SFY As Single)
        Try
            With cc_Controls
                ' Indexes the collection by position. The loop only changes bounds and never adds
                ' or removes controls, so the count taken at the start stays valid.
                For int_Index = 0 To cc_Controls.Controls.Count - 1
                    ' A ComboBox keeps its height; only its position and width are scaled.
                    If TypeOf cc_Controls.Controls.Item(int_Index) Is Windows.Forms.ComboBox Then
                        .Controls().Item(int_Index).Left = CInt(.Controls().Item(int_Index).Left * sin_SFX)
                        .Controls().Item(int_Index).Top = CInt(.Controls().Item(int_Index).Top * sin_SFY)
                        .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                    ElseIf TypeOf cc_Controls.Controls.Item(int_Index) Is Windows.Forms.Panel Then
                        .Controls().Item(int_Index).Left = CInt(.Controls().Item(int_Index).Left * sin_SFX)
                        .Controls().Item(int_Index).Top = CInt(.Controls().Item(int_Index).Top * sin_SFY)
                        .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                        .Controls().Item(int_Index).Height = CInt(.Controls().Item(int_Index).Height * sin_SFY)
                        ' A TabPage derives from Panel, so pages reached from a TabControl in
                        ' Resize_For_Resolution take this branch and are both scaled and descended
                        ' into.
                        Resize_Encapsulations(.Controls().Item(int_Index), sin_SFX, sin_SFY)
                    ElseIf TypeOf cc_Controls.Controls.Item(int_Index) Is Windows.Forms.GroupBox Then
                        .Controls().Item(int_Index).Left = CInt(.Controls().Item(int_Index).Left * sin_SFX)
                        .Controls().Item(int_Index).Top = CInt(.Controls().Item(int_Index).Top * sin_SFY)
                        .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                        .Controls().Item(int_Index).Height = CInt(.Controls().Item(int_Index).Height * sin_SFY)
                        Resize_Encapsulations(.Controls().Item(int_Index), sin_SFX, sin_SFY)
                    ElseIf TypeOf cc_Controls.Controls.Item(int_Index) Is Windows.Forms.UserControl Then
                        .Controls().Item(int_Index).Left = CInt(.Controls().Item(int_Index).Left * sin_SFX)
                        .Controls().Item(int_Index).Top = CInt(.Controls().Item(int_Index).Top * sin_SFY)
                        .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                        .Controls().Item(int_Index).Height = CInt(.Controls().Item(int_Index).Height * sin_SFY)
                        Resize_Encapsulations(.Controls().Item(int_Index), sin_SFX, sin_SFY)
                    ElseIf TypeOf cc_Controls.Controls.Item(int_Index) Is Windows.Forms.Label Then
                        ' A label named exactly ToothNumberLabel keeps its position and only has
                        ' its size scaled; any other label is moved and sized like a panel.
                        If .Controls.Item(int_Index).Name = "ToothNumberLabel" Then
                            .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                            .Controls().Item(int_Index).Height = CInt(.Controls().Item(int_Index).Height * sin_SFY)
                            Resize_Encapsulations(.Controls().Item(int_Index), sin_SFX, sin_SFY)
                        Else
                            .Controls().Item(int_Index).Left = CInt(.Controls().Item(int_Index).Left * sin_SFX)
                            .Controls().Item(int_Index).Top = CInt(.Controls().Item(int_Index).Top * sin_SFY)
                            .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                            .Controls().Item(int_Index).Height = CInt(.Controls().Item(int_Index).Height * sin_SFY)
                            Resize_Encapsulations(.Controls().Item(int_Index), sin_SFX, sin_SFY)
                        End If
                    Else
                        .Controls().Item(int_Index).Left = CInt(.Controls().Item(int_Index).Left * sin_SFX)
                        .Controls().Item(int_Index).Top = CInt(.Controls().Item(int_Index).Top * sin_SFY)
                        .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                        .Controls().Item(int_Index).Height = CInt(.Controls().Item(int_Index).Height * sin_SFY)
                    End If
                Next
            End With
        Catch ex As Exception
            ' Only this generic message is shown; the exception itself is discarded.
            MsgBox("Resizeing problem - Please advise the administrator")
        End Try
    End Sub

    ''' <summary>
    ''' Scales the form's direct children by the X and Y factors, then rescales each child's font by
    ''' their average, and hands containers to Resize_Encapsulations for their descendants. With
    ''' factors 1.5 and 1.0547 the average is about 1.273, so an 8.25-point font becomes about 10.5
    ''' points. Fonts of nested controls are not rebuilt here or in Resize_Encapsulations.
    ''' </summary>
    Public Shared Sub Resize_For_Resolution(ByVal sin_SFX As Single, _
                                            ByVal sin_SFY As Single, _
                                            ByVal def_MyForm As Windows.Forms.Form)
        ' Any exception ends the pass silently, so children after the failing one are neither
        ' moved nor given new fonts.
        Try
            'Resize the named control
            Dim sin_SF_Average As Single

            'Font Scale
            sin_SF_Average = (sin_SFX + sin_SFY) / 2

            'Check Controls that are Encapsulations - If Have - Go to Resize_Encapsulations 
            With def_MyForm
                ' Only the form's direct children are visited in this loop; deeper levels are
                ' reached solely through the Resize_Encapsulations calls in the container
                ' branches.
                For int_Index = 0 To def_MyForm.Controls.Count - 1
                    If TypeOf .Controls.Item(int_Index) Is Windows.Forms.ComboBox Then
                        .Controls().Item(int_Index).Left = CInt(.Controls().Item(int_Index).Left * sin_SFX)
                        .Controls().Item(int_Index).Top = CInt(.Controls().Item(int_Index).Top * sin_SFY)
                        .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                    ElseIf TypeOf .Controls.Item(int_Index) Is Windows.Forms.Panel Then
                        .Controls().Item(int_Index).Left = CInt(.Controls().Item(int_Index).Left * sin_SFX)
                        .Controls().Item(int_Index).Top = CInt(.Controls().Item(int_Index).Top * sin_SFY)
                        .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                        .Controls().Item(int_Index).Height = CInt(.Controls().Item(int_Index).Height * sin_SFY)
                        Resize_Encapsulations(.Controls().Item(int_Index), sin_SFX, sin_SFY)
                    ElseIf TypeOf .Controls.Item(int_Index) Is Windows.Forms.GroupBox Then
                        .Controls().Item(int_Index).Left = CInt(.Controls().Item(int_Index).Left * sin_SFX)
                        .Controls().Item(int_Index).Top = CInt(.Controls().Item(int_Index).Top * sin_SFY)
                        .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                        .Controls().Item(int_Index).Height = CInt(.Controls().Item(int_Index).Height * sin_SFY)
                        Resize_Encapsulations(.Controls().Item(int_Index), sin_SFX, sin_SFY)
                    ElseIf TypeOf .Controls.Item(int_Index) Is Windows.Forms.DataGridView Then
                        .Controls().Item(int_Index).Left = CInt(.Controls().Item(int_Index).Left * sin_SFX)
                        .Controls().Item(int_Index).Top = CInt(.Controls().Item(int_Index).Top * sin_SFY)
                        .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                        .Controls().Item(int_Index).Height = CInt(.Controls().Item(int_Index).Height * sin_SFY)
                    ElseIf TypeOf .Controls.Item(int_Index) Is Windows.Forms.TabControl Then
                        .Controls().Item(int_Index).Left = CInt(.Controls().Item(int_Index).Left * sin_SFX)
                        .Controls().Item(int_Index).Top = CInt(.Controls().Item(int_Index).Top * sin_SFY)
                        .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                        .Controls().Item(int_Index).Height = CInt(.Controls().Item(int_Index).Height * sin_SFY)
                        Resize_Encapsulations(.Controls().Item(int_Index), sin_SFX, sin_SFY)
                    ElseIf TypeOf .Controls.Item(int_Index) Is Windows.Forms.UserControl Then
                        ' A top-level UserControl keeps its location and only has its size scaled,
                        ' whereas a nested one is also moved in Resize_Encapsulations.
                        .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                        .Controls().Item(int_Index).Height = CInt(.Controls().Item(int_Index).Height * sin_SFY)
                        Resize_Encapsulations(.Controls().Item(int_Index), sin_SFX, sin_SFY)
                    ElseIf TypeOf .Controls.Item(int_Index) Is Windows.Forms.Label Then
                        If .Controls.Item(int_Index).Name = "ToothNumberLabel" Then
                            .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                            .Controls().Item(int_Index).Height = CInt(.Controls().Item(int_Index).Height * sin_SFY)
                            Resize_Encapsulations(.Controls().Item(int_Index), sin_SFX, sin_SFY)
                        Else
                            .Controls().Item(int_Index).Left = CInt(.Controls().Item(int_Index).Left * sin_SFX)
                            .Controls().Item(int_Index).Top = CInt(.Controls().Item(int_Index).Top * sin_SFY)
                            .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                            .Controls().Item(int_Index).Height = CInt(.Controls().Item(int_Index).Height * sin_SFY)
                            Resize_Encapsulations(.Controls().Item(int_Index), sin_SFX, sin_SFY)
                        End If
                    Else
                        .Controls().Item(int_Index).Left = CInt(.Controls().Item(int_Index).Left * sin_SFX)
                        .Controls().Item(int_Index).Top = CInt(.Controls().Item(int_Index).Top * sin_SFY)
                        .Controls().Item(int_Index).Width = CInt(.Controls().Item(int_Index).Width * sin_SFX)
                        .Controls().Item(int_Index).Height = CInt(.Controls().Item(int_Index).Height * sin_SFY)
                    End If
                    ' Runs for every direct child, whichever branch it took. The new Font is built
                    ' from name and size only, so it takes that constructor's default regular
                    ' style and point unit.
                    .Controls().Item(int_Index).Font = New Font(.Controls().Item(int_Index).Font.Name, _
                            .Controls().Item(int_Index).Font.Size * sin_SF_Average)
                Next
            End With
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Converts a DBNull field to an empty string; any other value goes through CStr.
    ''' </summary>
    Public Shared Function MNS(ByVal s As Object) As String
        Return If(IsDBNull(s), String.Empty, CStr(s))
    End Function

    ''' <summary>
    ''' DBNull gives 0. Other values go through CDec, so text is parsed with the current culture and
    ''' non-numeric text throws.
    ''' </summary>
    Public Shared Function MND(ByVal o As Object) As Decimal
        Return If(IsDBNull(o), 0, CDec(o))
    End Function

    ''' <summary>
    ''' DBNull, Nothing or empty text returns xDefault unchanged and unparsed. Anything else is
    ''' parsed by CDate and formatted back by CStr in the current culture, which gives the short
    ''' date alone when the time is midnight and the date plus the time otherwise.
    ''' </summary>
    Public Shared Function MNDate(ByVal o As Object, Optional ByVal xDefault As String = "01/01/2010") As String
        Return If(IsDBNull(o) OrElse String.IsNullOrEmpty(CStr(o)), xDefault, CStr(CDate(o)))
    End Function

    ''' <summary>
    ''' Walks the whole control tree below parent, making TextBox and MaskedTextBox controls
    ''' read-only and passing each ComboBox to a new ReadOnlyComboProvider. Types are compared
    ''' exactly with GetType, so controls of classes derived from these are skipped.
    ''' </summary>
    Public Shared Sub SetAllReadOnly(ByVal parent As Windows.Forms.Control)
        For Each c As Windows.Forms.Control In parent.Controls
            If (c.GetType() Is GetType(Windows.Forms.TextBox)) Then
                DirectCast(c, Windows.Forms.TextBox).ReadOnly = True
            End If
            If (c.GetType() Is GetType(Windows.Forms.MaskedTextBox)) Then
                DirectCast(c, Windows.Forms.MaskedTextBox).ReadOnly = True
            End If
            If (c.GetType() Is GetType(Windows.Forms.ComboBox)) Then
                Dim combo As New ReadOnlyComboProvider()
                combo.SetReadOnly(DirectCast(c, Windows.Forms.ComboBox), True)
            End If
            ' Recursion follows HasChildren, so controls inside panels, group boxes and tab pages
            ' are reached too; a matched control that has children is both set and descended into.
            If (c.HasChildren) Then
                SetAllReadOnly(c)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Mirror walk of SetAllReadOnly that clears ReadOnly on exact TextBox and MaskedTextBox types.
    ''' Combo boxes are not sent through ReadOnlyComboProvider here; they are set directly to the
    ''' editable DropDown style with a white background and black text.
    ''' </summary>
    Public Shared Sub SetAllforEdit(ByVal parent As Windows.Forms.Control)
        For Each c As Windows.Forms.Control In parent.Controls
            If (c.GetType() Is GetType(Windows.Forms.TextBox)) Then
                DirectCast(c, Windows.Forms.TextBox).ReadOnly = False
            End If
            If (c.GetType() Is GetType(Windows.Forms.MaskedTextBox)) Then
                DirectCast(c, Windows.Forms.MaskedTextBox).ReadOnly = False
            End If
            If (c.GetType() Is GetType(Windows.Forms.ComboBox)) Then
                DirectCast(c, Windows.Forms.ComboBox).DropDownStyle = Windows.Forms.ComboBoxStyle.DropDown
                DirectCast(c, Windows.Forms.ComboBox).BackColor = Color.White
                DirectCast(c, Windows.Forms.ComboBox).ForeColor = Color.Black
            End If
            If (c.HasChildren) Then
                SetAllforEdit(c)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Setting EnforceConstraints to True makes the DataSet check every constraint. On a
    ''' ConstraintException, each table's rows with errors, and each errored column in them, are
    ''' written to debug output. Debug.WriteLine is conditional on the DEBUG symbol, so release
    ''' builds print nothing, and exceptions of other types reach the caller.
    ''' </summary>
    Public Shared Sub GetDataSetErros(ByVal ds As DataSet)
        Try
            ds.EnforceConstraints = True
        Catch ex As System.Data.ConstraintException
            Dim strError As String
            Debug.WriteLine("Dataset Erros:" & ds.DataSetName)
            For Each t As DataTable In ds.Tables
                Dim rows() As DataRow = t.GetErrors
                For Each r As DataRow In rows
                    Debug.WriteLine("Table:" & t.TableName)
                    Debug.WriteLine("Row Error:" & r.RowError)
                    strError = r.RowError.ToString
                    Dim cols() As DataColumn = r.GetColumnsInError()
                    For Each c As DataColumn In cols
                        Debug.WriteLine("Column: " & c.ColumnName)
                        Debug.WriteLine("Error: " & r.GetColumnError(c))
                        strError = r.GetColumnError(c)
                    Next
                Next
            Next
        End Try
    End Sub

    Public Shared Function bdQuickFind(ByVal xConStr As String, ByVal xField As String, ByVal xValue As String, _
                                        ByVal xTable As String, Optional ByVal xField1 As String = Nothing, Optional ByVal xValue1 As String = Nothing, _
                                        Optional ByVal yField As String = Nothing, Optional ByVal yField1 As String = Nothing) As String
        Dim xfield_Val As String = Nothing
        Dim yfield_Val As String = Nothing
        bdQuickFind = Nothing
        Dim conString As Object = New SqlClient.SqlConnection(xConStr)
        Try
            conString.Open()
            Dim cmd As Object = New SqlClient.SqlCommand
            Dim dr As Object
            Dim RowFound As String = Nothing
            ' In VB, comparing a String with = Nothing is also true for "", so an empty optional
            ' argument counts as omitted, and Len of Nothing is 0. The five conditions exclude
            ' each other, so at most one command text is set.
            If Len(xField) > 1 And xField1 = Nothing And yField = Nothing And yField1 = Nothing Then
                cmd = New SqlClient.SqlCommand("Select " & xField & " from " & xTable & " Where " & xField & _
                    " = @xValue", conString)
                RowFound = 1
            End If
            If Len(xField) > 1 And xField1 = Nothing And Len(yField) > 0 And yField1 = Nothing Then
                cmd = New SqlClient.SqlCommand("Select " & xField & ", " & yField & " from " & xTable & " Where " & xField & _
                    " = @xValue", conString)
                RowFound = 2
            End If
            If Len(xField) > 1 And Len(xField1) > 1 And yField1 = Nothing And yField = Nothing Then
                cmd = New SqlClient.SqlCommand("Select " & xField & ", " & xField1 & " from " & xTable & _
                    " Where(" & xField & " = @xValue And " & xField1 & " = @xValue1)", conString)
                RowFound = 3
            End If
            ' This shape also selects an id column, but only xField, xField1 and yField go into
            ' the returned text.
            If Len(xField) > 1 And Len(xField1) > 1 And yField1 = Nothing And Len(yField) > 0 Then
                cmd = New SqlClient.SqlCommand("Select id, " & xField & ", " & xField1 & ", " & yField & " from " & _
                    xTable & " Where(" & xField & " = @xValue And " & xField1 & " = @xValue1)", conString)
                RowFound = 4
            End If
            If Len(xField) > 1 And Len(xField1) > 1 And Len(yField1) > 0 And Len(yField) > 0 Then
                cmd = New SqlClient.SqlCommand("Select " & xField & ", " & xField1 & ", " & yField & ", " & yField1 & _
                    " from " & xTable & " Where(" & xField & " = @xValue And " & xField1 & " = @xValue1)", conString)
                RowFound = 5
            End If
            ' Both parameters are always added, even when the command text uses only @xValue; a
            ' Nothing value is sent as an empty string.
            cmd.Parameters.AddWithValue("@xValue", If(xValue, String.Empty))
            cmd.Parameters.AddWithValue("@xValue1", If(xValue1, String.Empty))
            dr = cmd.ExecuteReader()
            ' The Return inside the loop hands back the first row read, so later matches are
            ' ignored. Since no ORDER BY is given, which row comes first is up to the server.
            If dr.hasrows = True Then
                While dr.read
                    Select Case RowFound
                        Case 1
                            xfield_Val = dr.item(xField)
                        Case 2
                            xfield_Val = dr.item(xField) & "|" & dr.item(yField)
                        Case 3
                            xfield_Val = dr.item(xField) & "|" & dr.item(xField1)
                        Case 4
                            xfield_Val = dr.item(xField) & "|" & dr.item(xField1) & "|" & dr.item(yField)
                        Case 5
                            xfield_Val = dr.item(xField) & "|" & dr.item(xField1) & "|" & dr.item(yField) & "|" & dr.item(yField1)
                    End Select
                    Return xfield_Val
                End While
            Else
                Return String.Empty
            End If
            dr.Close()
            conString.Close()
        Catch ex As Exception
            MsgBox("Problem finding - " & xField & " - " & ex.ToString)
        Finally
            ' Finally closes the connection on every path, including the early Returns inside the
            ' Try.
            conString.Close()
        End Try
    End Function


    ''' <summary>
    ''' Loads tblPADetail rows whose status is Open or OpenOld and whose bErr has length zero; a
    ''' NULL bErr does not match. For each row it finds claim rows for the same member and tariff
    ''' code, dated from its service date up to 30 days later. Qualifying claims are written to
    ''' tblPALink one at a time, while statuses change only in the DataSet and are saved at the end.
    ''' The outer Try has no Catch, so an error in the loop closes the connection and reaches the
    ''' caller, keeping any link rows already inserted but none of the status changes.
    ''' </summary>
    Public Shared Sub LinkPA()
        Dim ds As New DataSet
        Dim qTxt As String = String.Empty
        Dim sql As String = "SELECT * FROM [db_ITooth_Prod].[dbo].[tblPADetail] where (tStatus = 'Open' Or tStatus = 'OpenOld') " & _
                            "AND Len(bErr) = 0 order by PA_Number,FK_MemberDetailID,tTariffCode,dServIN"
        Dim da As SqlClient.SqlDataAdapter, con As System.Data.SqlClient.SqlConnection = New SqlClient.SqlConnection(My.Settings.conRENVATRO)
        con.Open()
        Try
        da = New SqlClient.SqlDataAdapter(sql, con)
        ' The command builder derives the update commands from this SELECT when Update runs, which
        ' requires the selected table to have a primary key or unique column.
        Dim cbPA As New SqlClient.SqlCommandBuilder(da)
        da.Fill(ds, "tblPADetail")

        Dim q_UnitsUsed As Integer
        With RENVATRO_Main.ProgressBar1
            .Minimum = 0
            ' Maximum is the last row index, floored at 0 so an empty result still gives a valid
            ' range; the loop then sets Value to each index in turn.
            .Maximum = Math.Max(0, ds.Tables("tblPADetail").Rows.Count - 1)
            .Value = 0
            .Refresh()
        End With
        For IndexP = 0 To ds.Tables("tblPADetail").Rows.Count - 1
            Dim q_MemDetID As Integer = ds.Tables("tblPADetail").Rows(IndexP)("FK_MemberDetailID")
            Dim q_TariffCode As String = ds.Tables("tblPADetail").Rows(IndexP)("tTariffCode")
            Dim q_ServDate As Date = ds.Tables("tblPADetail").Rows(IndexP)("dServIN")
            Dim q_PAUnits As Integer = ds.Tables("tblPADetail").Rows(IndexP)("nUnits")
            Dim qTooth As String = ds.Tables("tblPADetail").Rows(IndexP)("tToothNo").ToString
            Dim paTeeth As Object = Nothing
            ' A comma-separated tooth list such as "11, 12" becomes the trimmed entries "11" and
            ' "12"; an empty value leaves paTeeth as Nothing.
            If Not String.IsNullOrEmpty(qTooth) Then
                'Replace Doublespace after , with single for mulitple teeth
                paTeeth = qTooth.Split(",")
                For index As Integer = 0 To paTeeth.length - 1
                    paTeeth(index) = paTeeth(index).ToString.Trim
                Next
            End If
            Dim DateString As String
            ' The CONVERT style used for every date string in this loop follows the current
            ' culture's short date pattern: 101 when the pattern starts with M, 103 otherwise. The
            ' strings sent are built with CStr and ToShortDateString in that same culture, so both
            ' sides must change together.
            Dim DateVal As Integer = 103

            DateString = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
            If DateString.ToLower.StartsWith("m") Then
                DateVal = 101
            End If

            ' The date window is inclusive at both ends: a service date on day 0 matches claims
            ' from day 0 through day 30. Only claims with a NULL bErr are considered, ordered by
            ' service date and then header.
            sql = "SELECT [id],[FK_HeaderID],[dServIn],[tTariffCode],[nUnits],[tAuthCode],[FK_MemberDetailID], tToothNo" & _
                " FROM [db_ITooth_Prod].[dbo].[tblClaimDetail] where FK_MemberDetailID = @MemDetID" & _
                " and tTariffCode = @TariffCode" & _
                " and dServIn >= Convert(DateTime, @ServDateFrom, " & DateVal & ")" & _
                " and dServIn <= Convert(DateTime, @ServDateTo, " & DateVal & ")" & _
                " and bErr is Null order by dServIn, FK_HeaderID"
            Dim daC As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(sql, con)
            daC.SelectCommand.Parameters.AddWithValue("@MemDetID", q_MemDetID)
            daC.SelectCommand.Parameters.AddWithValue("@TariffCode", q_TariffCode)
            daC.SelectCommand.Parameters.AddWithValue("@ServDateFrom", CStr(q_ServDate))
            daC.SelectCommand.Parameters.AddWithValue("@ServDateTo", CStr(DateAdd(DateInterval.Day, 30, q_ServDate)))
            ' Claims for every PA row are filled into the same "Claims" table, which is cleared
            ' after use so the next row starts empty.
            daC.Fill(ds, "Claims")
            Dim ClaimCount As Integer = ds.Tables("Claims").Rows.Count
            ' Ageing is applied only when matching claims exist: more than 120 calendar days since
            ' service gives Stale, and 31 to 120 days gives OpenOld. Linking below can then
            ' overwrite it, so a 45-day-old row with an insertable claim ends as Linked or Used.
            If ClaimCount > 0 And DateDiff(DateInterval.Day, q_ServDate, Date.Today) > 30 Then
                If DateDiff(DateInterval.Day, q_ServDate, Date.Today) > 120 Then
                    ds.Tables("tblPADetail").Rows(IndexP)("tStatus") = "Stale"
                Else
                    ds.Tables("tblPADetail").Rows(IndexP)("tStatus") = "OpenOld"
                End If
            End If
            If ClaimCount > 0 Then
                For IndexC = 0 To ClaimCount - 1
                    ' A claim is inserted only if every tooth it lists appears in the PA's tooth
                    ' list. A PA for "11, 12" accepts a claim for "12" but rejects one for "12,
                    ' 13", and a PA with no teeth rejects any claim that lists teeth. A claim
                    ' without teeth always passes this test.
                    Dim xql_Insert As Boolean = True
                    Dim qClaimTooth As String = ds.Tables("Claims").Rows(IndexC)("tToothNo").ToString
                    Dim coll_q_Teeth As Object = Nothing
                    If Not String.IsNullOrEmpty(qClaimTooth) Then
                        'Replace Doublespace after , with single for mulitple teeth
                        coll_q_Teeth = qClaimTooth.Split(",")
                        For index As Integer = 0 To coll_q_Teeth.length - 1
                            coll_q_Teeth(index) = coll_q_Teeth(index).ToString.Trim
                        Next

                        Dim qMatching As Integer = 0
                        Dim qMT As String = String.Empty
                        For index As Integer = 0 To coll_q_Teeth.length - 1
                            qMT = String.Empty
                            If paTeeth IsNot Nothing Then
                                For Each item As String In paTeeth
                                    If item.ToString = coll_q_Teeth(index) Then
                                        qMT = item.ToString
                                    End If
                                Next
                            End If
                            If Len(qMT) = 0 Then xql_Insert = False
                        Next
                    End If
                    ' Claims are taken in order while the units used so far are below the PA's
                    ' units. With 4 PA units and claims of 2, 2 and 1 units, the first two are
                    ' linked, q_UnitsUsed reaches 4, the status becomes Used, and the third claim
                    ' is skipped. With 3 PA units and claims of 2 and 2, both are linked, the
                    ' total reaches 4 without equalling 3, and the status stays Linked.
                    If q_UnitsUsed < q_PAUnits And xql_Insert = True Then
                        ds.Tables("tblPADetail").Rows(IndexP)("tStatus") = "Linked"
                        qTxt = "Insert into tblPALink Values (@PANumber,@PADetailID,@HeaderID, @ClaimID, @Units, " & _
                                "Convert(DateTime, @LinkDate, " & DateVal & "))"
                        q_UnitsUsed = q_UnitsUsed + ds.Tables("Claims").Rows(IndexC)("nUnits")

                        Dim cmdInsert As New SqlClient.SqlCommand(qTxt, con)
                        cmdInsert.Parameters.AddWithValue("@PANumber", ds.Tables("tblPADetail").Rows(IndexP)("PA_Number"))
                        cmdInsert.Parameters.AddWithValue("@PADetailID", ds.Tables("tblPADetail").Rows(IndexP)("id"))
                        cmdInsert.Parameters.AddWithValue("@HeaderID", ds.Tables("Claims").Rows(IndexC)("FK_HeaderID"))
                        cmdInsert.Parameters.AddWithValue("@ClaimID", ds.Tables("Claims").Rows(IndexC)("ID"))
                        ' Each link row records the PA's full unit count, not the claim's own
                        ' units.
                        cmdInsert.Parameters.AddWithValue("@Units", q_PAUnits)
                        cmdInsert.Parameters.AddWithValue("@LinkDate", Date.Today.ToShortDateString)
                        If con.State = ConnectionState.Closed Then con.Open()
                        cmdInsert.ExecuteNonQuery()
                        If q_PAUnits = q_UnitsUsed Then ds.Tables("tblPADetail").Rows(IndexP)("tStatus") = "Used"
                    End If
                Next
                ' Resets the running total so each PA row starts counting from zero.
                q_UnitsUsed = 0
                ds.Tables("Claims").Clear()
            End If
            With RENVATRO_Main.ProgressBar1
                .Value = IndexP
                .Refresh()
            End With

        Next
        Try
            ' Status changes stay in the DataSet until this single update, while the link rows
            ' were already written one by one in the loop. A failure here is shown in place of
            ' the success message.
            da.Update(ds, "tblPADetail")
            MsgBox("Tables have been updated")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Finally
        con.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Loads tblMemOrthodontics rows with no status, marks those whose dDateTo has already passed
    ''' as Expired with the current time in tStatusDate, and writes the changes back. As in LinkPA,
    ''' the Try has no Catch, so a failed update closes the connection and the exception reaches the
    ''' caller without the success message.
    ''' </summary>
    Public Shared Sub LinkOrtho()
        Dim ds As New DataSet
        Dim qTxt As String = String.Empty
        Dim sql As String = "SELECT * FROM [db_ITooth_Prod].[dbo].[tblMemOrthodontics] where (tStatus is Null) " & _
                            "order by tAuth,FK_MemberID"
        Dim da As SqlClient.SqlDataAdapter, con As System.Data.SqlClient.SqlConnection = New SqlClient.SqlConnection(My.Settings.conRENVATRO)
        con.Open()
        Try
        da = New SqlClient.SqlDataAdapter(sql, con)
        Dim cmd As System.Data.SqlClient.SqlCommandBuilder
        da.FillSchema(ds, SchemaType.Source, "tblMemOrthodontics")
        da.Fill(ds, "tblOrthoDetail")

        For Each i As DataRow In ds.Tables("tblOrthoDetail").Rows
            ' DBNull.Value is a single shared instance, so the reference test with IsNot skips
            ' null end dates. Comparing with Now includes the time of day, so an end date at
            ' midnight counts as past from the start of that day onward.
            If i("dDateTo") IsNot System.DBNull.Value Then
                If i("dDateTo") < Now Then
                    i("tStatus") = "Expired"
                    i("tStatusDate") = Now
                End If
            End If
        Next
        ' The builder is attached to the adapter just before Update and supplies the UPDATE
        ' commands for the modified rows at that point; unchanged rows are not sent.
        cmd = New System.Data.SqlClient.SqlCommandBuilder(da)
        da.Update(ds, "tblOrthoDetail")
        MsgBox("SQL Server updated successfully" & vbCr & "Check Server explorer to see changes")
        Finally
        con.Close()
        End Try
    End Sub

End Class
