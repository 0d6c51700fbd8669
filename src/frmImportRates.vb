Public Class frmImportRates
    Dim xTariff As String
    Dim xRate As Decimal
    Dim xCounter As Integer
    Dim xCounter2 As Integer

    Sub ReadXL()


        Dim oExcel As Object = New Microsoft.Office.Interop.Excel.Application
        Dim oBooks As Object
        Dim oBook As Microsoft.Office.Interop.Excel.Workbook
        Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim rng As Microsoft.Office.Interop.Excel.Range

        Try
        'Open the spreadsheet file -  here we get only one midentified file.
        oBooks = oExcel.Workbooks
        oBook = oBooks.Open(TextBox1.Text)

        oSheet = oBook.Worksheets("sheet1")

        'Create an Excel Range (a range of cells) to hold data from file
        rng = oSheet.UsedRange

        Dim myTariff As String
        Dim myRate As Decimal
        Dim myUnit As Decimal
        Dim myCount As Integer
        xCounter = 0
        xCounter2 = 0

        ' Rows 1 and 2 are skipped as headers. The row count comes from the used range of the
        ' sheet named "sheet1", and cells are read from the same sheet.
        For myCount = 3 To rng.Rows.Count Step 1
            'while there is new data evaluates
            myTariff = oSheet.Cells(myCount, 1).Value
            ' TextBox3 must hold a column number; CInt throws on blank or non-numeric text.
            myRate = oSheet.Cells(myCount, CInt(TextBox3.Text)).Value
            If TextBox5.Text = "" Then
                myUnit = 0
            Else
                myUnit = oSheet.Cells(myCount, CInt(TextBox5.Text)).Value
            End If
            ' A blank cell converts to 0, so rows with an empty, zero or negative rate are
            ' skipped.
            If myRate > 0 Then
                CheckRates(myTariff, myRate, myUnit)
            End If
            TextBox4.Text = xCounter
        Next

        'CLEANING UP
        DsTariffAdd1.AcceptChanges()
        DsTariffAdd1.Dispose()
        Finally
            If oBook IsNot Nothing Then oBook.Close()
            oExcel.Quit()
        End Try
        MsgBox(xCounter & " records added  -  and " & xCounter2 & " records modified")
    End Sub
    Private Sub CheckRates(ByVal xTariff As String, ByVal xRate As Decimal, ByVal xUnits As Decimal)
        Dim myRowCount As Integer
        Dim oldRate As Decimal
        Dim oldUnits As Decimal

        ' ClearBeforeFill is True, so this replaces the table with the matches for this tariff and
        ' the practice type in TextBox2.
        TblTariffTableAdapter1.FillByTariffDicipline(DsTariffAdd1.tblTariff, xTariff, TextBox2.Text, CDate("02/01/2009"))

        myRowCount = DsTariffAdd1.tblTariff.Count
        If myRowCount > 0 Then
            ' The old rate and units come from row 0. The update below writes to
            ' row 0.
            oldRate = DsTariffAdd1.tblTariff.Rows(0).Item("nTariffNHRPLAmt")
            oldUnits = DsTariffAdd1.tblTariff.Rows(0).Item("nTariffUnit")
        End If

        ' With no match, a new row copies its description, flags and rule keys from an existing
        ' row of the same tariff code. If the code is in no row at all, it is skipped.
        If myRowCount = 0 Then
            'record does not exist. Add New
            Dim tTariffDesc As String


            'Fill with the existing tariff details
            TblTariffTableAdapter1.FillByDistinctTariff(DsTariffAdd1.tblTariff, xTariff)

            myRowCount = DsTariffAdd1.tblTariff.Rows.Count
            If myRowCount = 0 Then Exit Sub
            tTariffDesc = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("tTariffDesc")

            Dim nTariffUnit As Decimal
            ' A units value of 0 means "keep the unit of the copied row".
            If xUnits = 0 Then
                nTariffUnit = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("nTariffUnit")
            Else
                nTariffUnit = xUnits
            End If

            Dim tTariffFeeStructure As String = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("tTariffFeeStructure")
            Dim tTafiffPriceStructure As String = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("tTafiffPriceStructure")
            Dim fUnits As String = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fUnits")
            Dim fMod As String = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fMod")
            Dim fHosp As String = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fHosp")
            Dim fTooth As String = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fTooth")
            Dim fGender As String = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fGender")
            Dim fAge As String = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fAge")
            Dim fPay As String = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fPay")
            Dim fSensitive As String = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fSensitive")
            Dim fCharge As String = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fCharge")
            Dim fMeds As String = MNS(DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fMeds"))
            Dim fk_id_rule As Integer = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fk_id_rule")
            Dim fk_itteration As Integer = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fk_itteration")
            Dim fk_id_Drule As Integer = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fk_id_Drule")
            Dim fk_Ditteration As Integer = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fk_Ditteration")
            Dim fk_id_Hrule As Integer = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fk_id_Hrule")
            Dim fk_Hitteration As Integer = DsTariffAdd1.tblTariff.Rows(myRowCount - 1).Item("fk_Hitteration")

            ' New rows get a fixed validity range and three zero amounts.
            TblTariffTableAdapter1.Insert(xTariff, tTariffDesc, nTariffUnit, #1/1/2009#, #12/31/2009#, tTariffFeeStructure, tTafiffPriceStructure, TextBox2.Text, xRate, 0, 0, 0, fUnits, fMod, fHosp, fTooth, fGender, fAge, fPay, fSensitive, fCharge, fk_id_rule, fk_itteration, fk_id_Drule, fk_Ditteration, fk_id_Hrule, fk_Hitteration, fMeds)

            xCounter = xCounter + 1
        Else
            'record exists - check rate and units
            If Not xRate = oldRate Or (Not xUnits = 0 And Not xUnits = oldUnits) Then
                ' A units value of 0 keeps the existing nTariffUnit and does not count as a
                ' change.
                DsTariffAdd1.tblTariff.Rows(0).Item("nTariffNHRPLAmt") = xRate
                If Not xUnits = 0 Then DsTariffAdd1.tblTariff.Rows(0).Item("nTariffUnit") = xUnits
                TblTariffTableAdapter1.Update(DsTariffAdd1.tblTariff)
                xCounter2 = xCounter2 + 1
            Else
                'same record no changes detected - do nothing
            End If

        End If
    End Sub

    ''' <summary>
    ''' The file dialog opens by clicking the label; FileOk then copies the path into TextBox1.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        TextBox1.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call ReadXL()
    End Sub

    Private Sub CheckDentistryType(ByVal xTariff As String, ByVal xType As String)



        TblTariffTableAdapter1.FillByTariff(DsTariffAdd1.tblTariff, xTariff, CDate("02/01/2007"))
        Dim myRowCount, i As Integer
        myRowCount = DsTariffAdd1.tblTariff.Count
        For i = 0 To myRowCount - 1 Step 1
            'while there is new data evaluates
            DsTariffAdd1.tblTariff.Rows(i).Item("tTariffFeeStructure") = xType
            ' xCounter grows once per row; xCounter2 grows once per call.
            xCounter = xCounter + 1
            'NO date check needed
        Next
        TblTariffTableAdapter1.Update(DsTariffAdd1.tblTariff)
        xCounter2 = xCounter2 + 1
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim oExcel As Object = New Microsoft.Office.Interop.Excel.Application
        Dim oBooks As Object
        Dim oBook As Microsoft.Office.Interop.Excel.Workbook
        Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim rng As Microsoft.Office.Interop.Excel.Range

        Try
        'Open the spreadsheet file -  here we get only one midentified file.
        oBooks = oExcel.Workbooks
        oBook = oBooks.Open(TextBox1.Text)

        oSheet = oBook.Worksheets("sheet1")

        'Create an Excel Range (a range of cells) to hold data from file
        rng = oSheet.UsedRange

        Dim myTariff, myFees As String
        Dim myCount As Integer
        xCounter = 0
        xCounter2 = 0
        For myCount = 3 To rng.Rows.Count Step 1
            'while there is new data evaluates
            myTariff = oSheet.Cells(myCount, 1).Value
            ' The fee structure is always read from column 13. Blank cells give Len 0 and are
            ' skipped.
            myFees = oSheet.Cells(myCount, 13).Value
            If Len(myFees) > 0 Then
                CheckDentistryType(myTariff, myFees)
            End If
            TextBox4.Text = xCounter
            ' Refresh repaints the count while the loop keeps the UI thread busy.
            TextBox4.Refresh()
        Next

        'CLEANING UP
        DsTariffAdd1.AcceptChanges()
        DsTariffAdd1.Dispose()
        Finally
            If oBook IsNot Nothing Then oBook.Close()
            oExcel.Quit()
        End Try
        MsgBox(xCounter & " records added  -  and " & xCounter2 & " records modified")
    End Sub

End Class
