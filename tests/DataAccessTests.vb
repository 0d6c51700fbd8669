' Runs the program's data code against the test database. One test inserts a batch row through its
' TableAdapter, reads it back and updates it. One checks RenvaTro_Class.bdQuickFind with one
' field, two fields and no match. One uses reflection to call every Fill method of every
' TableAdapter in the program's assembly with placeholder arguments, and collects the failures
' rather than stopping at the first.
Imports System.Reflection

''' <summary>The program's data code against the database through the SQL Server stand-in.</summary>
<TestFixture>
Public Class DataAccessTests
    <Test>
    Public Sub BatchAdapterInsertsAndFillByTypeReadsItBack()
        Dim no As String = TestDb.Unique("A")
        Dim ta As New dsBatch1TableAdapters.tblBatchSummaryTableAdapter
        ' Insert returns the number of rows written. Its arguments follow the order
        ' frmBatchControl uses: type, use, year, number, batch number, first and last claim, then
        ' dates, status, user and time.
        Assert.AreEqual(1, ta.Insert("Auth", "A", 2026, 7, no, "1", "9", Today, Today, Nothing, "Open", "test", Now, Nothing))
        Dim ds As New dsBatch1
        ta.FillByType(ds.tblBatchSummary)
        ' Single throws unless exactly one filled row carries this batch number.
        Dim row = ds.tblBatchSummary.Single(Function(r) r.tBatchNo = no)
        Assert.AreEqual("Open", row.tStatus)
        row.tStatus = "Closed"
        ta.Update(ds.tblBatchSummary)
        Assert.AreEqual("Closed", TestDb.Scalar("SELECT tStatus FROM tblBatchSummary WHERE tBatchNo = @p0", no))
    End Sub

    <Test>
    Public Sub QuickFindByOneAndTwoFieldsAndNoMatch()
        Dim name As String = TestDb.Unique("qf")
        TestDb.Exec("INSERT INTO tblValueList (tDescriptor, tDes1, tValue) VALUES (@p0, 'one', 'v')", name)
        Dim con As String = TestDb.ConString
        ' From these asserts: one field returns the value found, two fields return both values
        ' joined with "|", and no match returns String.Empty.
        Assert.AreEqual(name, RenvaTro_Class.bdQuickFind(con, "tDescriptor", name, "tblValueList"))
        Assert.AreEqual(name & "|one", RenvaTro_Class.bdQuickFind(con, "tDescriptor", name, "tblValueList", "tDes1", "one"))
        Assert.AreEqual(String.Empty, RenvaTro_Class.bdQuickFind(con, "tDescriptor", name, "tblValueList", "tDes1", "two"))
    End Sub

    ''' <summary>Every Fill of every TableAdapter of the program runs against db/schema.sql.</summary>
    <Test>
    Public Sub EveryTableAdapterFillRunsAgainstTheSchema()
        Dim failed As New List(Of String)
        Dim count As Integer
        For Each t As Type In GetType(RENVATRO_Main).Assembly.GetTypes.Where(Function(x) x.Namespace IsNot Nothing AndAlso x.Namespace.EndsWith("TableAdapters") AndAlso x.Name.EndsWith("TableAdapter"))
            Dim adapter As Object = Activator.CreateInstance(t)
            ' Only methods named Fill... whose first parameter is a DataTable qualify.
            ' FillByDistinctTariff(table, code) does; GetMaxID does not.
            For Each m As MethodInfo In t.GetMethods.Where(Function(x) x.Name.StartsWith("Fill") AndAlso x.GetParameters.Length > 0 AndAlso GetType(DataTable).IsAssignableFrom(x.GetParameters(0).ParameterType))
                Dim table = CType(Activator.CreateInstance(m.GetParameters(0).ParameterType), DataTable)
                ' The SQL against the schema is what is checked here, not the rows other tests left.
                table.PrimaryKey = Nothing
                table.Constraints.Clear()
                For Each c As DataColumn In table.Columns
                    c.AllowDBNull = True
                    If c.DataType Is GetType(String) Then c.MaxLength = -1
                Next
                ' The table goes in the first parameter and ArgFor fills the rest, e.g. (table,
                ' String, Date?) becomes (table, "x", Today).
                Dim args = m.GetParameters.Select(Function(p, i) If(i = 0, CObj(table), ArgFor(p.ParameterType))).ToArray
                Try
                    ' Counting happens before the call, so fills that fail still count toward the
                    ' more-than-40 check.
                    count += 1
                    m.Invoke(adapter, args)
                Catch ex As TargetInvocationException
                    ' Invoke wraps the adapter's own exception in TargetInvocationException, so
                    ' the inner message is kept.
                    failed.Add(t.Name & "." & m.Name & ": " & ex.InnerException.Message)
                End Try
            Next
        Next
        Assert.Greater(count, 40)
        Assert.IsEmpty(failed, String.Join(vbLf, failed))
    End Sub

    Private Shared Function ArgFor(ByVal t As Type) As Object
        ' A Nullable type is unwrapped first, so Long? gives 0L. Any other type goes through
        ' Convert.ChangeType(0, u), e.g. Decimal gives 0D.
        Dim u As Type = If(Nullable.GetUnderlyingType(t), t)
        If u Is GetType(String) Then Return "x"
        If u Is GetType(Date) Then Return Today
        If u Is GetType(Boolean) Then Return False
        Return Convert.ChangeType(0, u)
    End Function
End Class
