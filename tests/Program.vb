Imports NUnit.Framework.Api
Imports NUnit.Framework.Interfaces
Imports NUnit.Framework.Internal

''' <summary>
''' Runs this assembly's tests in its own process, so that the program's settings come from this
''' exe's config (src/App.config): Mono's settings provider reads the entry assembly's config.
''' Arguments: fixture or test names (RenvaTro.Tests.X[.Test]) to run only those. Prints "N passed, N failed".
''' </summary>
Module Program
    ''' <summary>Names each test as it starts, on the real standard output (NUnit captures Console).</summary>
    Private Class Progress
        Implements ITestListener
        Private ReadOnly Out As New IO.StreamWriter(Console.OpenStandardOutput()) With {.AutoFlush = True}
        Public Sub TestStarted(ByVal test As ITest) Implements ITestListener.TestStarted
            If Not test.IsSuite Then Out.WriteLine("Start: " & test.FullName)
        End Sub
        Public Sub TestFinished(ByVal result As ITestResult) Implements ITestListener.TestFinished
        End Sub
        Public Sub TestOutput(ByVal output As TestOutput) Implements ITestListener.TestOutput
        End Sub
        Public Sub SendMessage(ByVal message As TestMessage) Implements ITestListener.SendMessage
        End Sub
    End Class

    Private Sub Report(ByVal r As ITestResult)
        If Not r.Test.IsSuite Then
            Console.WriteLine(r.ResultState.Status.ToString & ": " & r.FullName)
            If r.ResultState.Status <> TestStatus.Passed Then Console.WriteLine(r.Message & vbLf & r.StackTrace)
        End If
        For Each c As ITestResult In r.Children
            Report(c)
        Next
    End Sub

    <STAThread>
    Function Main(ByVal args() As String) As Integer
        Dim runner As New NUnitTestAssemblyRunner(New DefaultTestAssemblyBuilder())
        runner.Load(GetType(Program).Assembly, New Dictionary(Of String, Object) From {{"NumberOfTestWorkers", 0}})
        Dim filter As ITestFilter = TestFilter.Empty
        If args.Length > 0 Then
            filter = TestFilter.FromXml("<filter><or>" & String.Join("", args.Select(Function(a) "<test>" & Security.SecurityElement.Escape(a) & "</test>")) & "</or></filter>")
        End If
        Dim result As ITestResult = runner.Run(New Progress, filter)
        Report(result)
        Console.WriteLine(result.PassCount & " passed, " & (result.FailCount + result.InconclusiveCount) & " failed")
        Return If(result.FailCount = 0 AndAlso result.PassCount > 0, 0, 1)
    End Function
End Module
