' Stands in for Microsoft.Office.Interop.Excel (and late-bound "Excel.Application"): real .xlsx files through ClosedXML.
Imports System.IO
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Private _UserControl As Boolean
        ''' <summary>
        ''' Visible and DisplayAlerts are only stored. Nothing is shown, and closing or quitting
        ''' never asks to save, unlike Excel with alerts on.
        ''' </summary>
        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean = True
        Public Property SheetsInNewWorkbook As Integer = 1
        Public ReadOnly Property Workbooks As Workbooks

        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        ' Excel left to the user: with no Excel to show it in, each unsaved workbook is saved in My Documents as BookN.xlsx.
        Public Property UserControl As Boolean
            Get
                Return _UserControl
            End Get
            Set(value As Boolean)
                _UserControl = value
                If value Then
                    For Each b In Workbooks.List
                        If b.FullName Is Nothing Then b.SaveAs(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), b.Name & ".xlsx"))
                    Next
                End If
            End Set
        End Property

        Public ReadOnly Property Worksheets(index As Object) As Worksheet
            Get
                Return Workbooks.Active.Worksheets(index)
            End Get
        End Property

        Public ReadOnly Property Cells(row As Integer, column As Integer) As Range
            Get
                Return Workbooks.Active.ActiveSheet.Cells(row, column)
            End Get
        End Property

        Public ReadOnly Property ActiveCell As Range
            Get
                ' Always the first cell of the active sheet, whereas Excel gives the cell the user
                ' has selected.
                Return Workbooks.Active.ActiveSheet.Cells(1, 1)
            End Get
        End Property

        Public Sub Quit()
            Workbooks.Close()
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly App As Application
        Friend ReadOnly List As New List(Of Workbook)
        Private made As Integer

        Friend Sub New(app As Application)
            Me.App = app
        End Sub

        ''' <summary>
        ''' The workbook added or opened last stands in for Excel's active workbook, and nothing
        ''' here activates another one.
        ''' </summary>
        Friend ReadOnly Property Active As Workbook
            Get
                Return List(List.Count - 1)
            End Get
        End Property

        Public Function Add() As Workbook
            Dim x As New XLWorkbook()
            For i = 1 To App.SheetsInNewWorkbook
                x.Worksheets.Add("Sheet" & i)
            Next
            made += 1
            Return Keep(New Workbook(x, "Book" & made, Nothing))
        End Function

        Public Function Open(Filename As String) As Workbook
            Filename = Workbook.Local(Filename)
            Return Keep(New Workbook(New XLWorkbook(Filename), Path.GetFileNameWithoutExtension(Filename), Filename))
        End Function

        Private Function Keep(b As Workbook) As Workbook
            b.Owner = Me
            List.Add(b)
            Return b
        End Function

        Public Sub Close()
            For Each b In List.ToArray()
                b.Close()
            Next
        End Sub
    End Class

    Public Class Workbook
        Friend ReadOnly X As XLWorkbook
        Friend Owner As Workbooks
        Friend ReadOnly Name As String
        Friend FullName As String
        Friend ActiveIndex As Integer = 1

        Friend Sub New(x As XLWorkbook, name As String, fullName As String)
            Me.X = x : Me.Name = name : Me.FullName = fullName
        End Sub

        ' A backslash path of the callers' Windows is taken as a path of this machine.
        Friend Shared Function Local(p As String) As String
            Return p.Replace("\"c, Path.DirectorySeparatorChar)
        End Function

        Public ReadOnly Property Worksheets(index As Object) As Worksheet
            Get
                If TypeOf index Is String Then
                    For Each s In X.Worksheets
                        If String.Equals(s.Name, index, StringComparison.OrdinalIgnoreCase) Then Return New Worksheet(Me, s)
                    Next
                    Throw New COMException("Subscript out of range", &H8002000B)
                End If
                Return New Worksheet(Me, X.Worksheet(CInt(index)))
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return Worksheets(ActiveIndex)
            End Get
        End Property

        Friend Sub SaveAs(Filename As String)
            FullName = Local(Filename)
            X.SaveAs(FullName)
        End Sub

        Public Sub Close()
            Owner.List.Remove(Me)
            X.Dispose()
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly book As Workbook
        Friend ReadOnly S As IXLWorksheet

        Friend Sub New(book As Workbook, s As IXLWorksheet)
            Me.book = book : Me.S = s
        End Sub

        Public ReadOnly Property Cells(row As Integer, column As Integer) As Range
            Get
                Return New Range(Me, S.Cell(row, column).AsRange())
            End Get
        End Property

        Public ReadOnly Property UsedRange As Range
            Get
                Return New Range(Me, If(S.RangeUsed(), S.Cell(1, 1).AsRange()))
            End Get
        End Property

        Public Sub [Select]()
            book.ActiveIndex = S.Position
        End Sub

        Public Sub SaveAs(Filename As String)
            book.SaveAs(Filename)
        End Sub
    End Class

    Public Class Range
        Private ReadOnly r As IXLRange
        Private ReadOnly byRows As Boolean
        Public ReadOnly Property Worksheet As Worksheet

        Friend Sub New(sheet As Worksheet, r As IXLRange, Optional byRows As Boolean = False)
            Worksheet = sheet : Me.r = r : Me.byRows = byRows
        End Sub

        Public Property Value As Object
            Get
                ' Reads only the first cell, whereas Excel returns a two-dimensional array for a
                ' range of several cells.
                Dim v = r.FirstCell().Value
                Select Case v.Type
                    Case XLDataType.Blank : Return Nothing
                    Case XLDataType.Number : Return v.GetNumber()
                    Case XLDataType.Boolean : Return v.GetBoolean()
                    Case XLDataType.DateTime : Return v.GetDateTime()
                    Case XLDataType.TimeSpan : Return v.GetTimeSpan()
                    Case Else : Return v.ToString()
                End Select
            End Get
            Set(value As Object)
                r.Value = If(value Is Nothing OrElse TypeOf value Is DBNull, Blank.Value, XLCellValue.FromObject(value, Globalization.CultureInfo.InvariantCulture))
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(r)
            End Get
        End Property

        Public ReadOnly Property EntireRow As Range
            Get
                Dim w = Worksheet.S
                Return New Range(Worksheet, w.Range(r.RangeAddress.FirstAddress.RowNumber, 1, r.RangeAddress.LastAddress.RowNumber, XLHelper.MaxColumnNumber))
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Worksheet, r, True)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return If(byRows, r.RowCount(), r.RowCount() * r.ColumnCount())
            End Get
        End Property
    End Class

    Public Class Font
        Private ReadOnly r As IXLRange

        Friend Sub New(r As IXLRange)
            Me.r = r
        End Sub

        Public Property Bold As Boolean
            Get
                ' Reports the first cell's setting, whereas Excel gives Null for a range of mixed
                ' bold.
                Return r.FirstCell().Style.Font.Bold
            End Get
            Set(value As Boolean)
                r.Style.Font.Bold = value
            End Set
        End Property
    End Class

End Namespace
