''' <summary>
''' The folders the program's settings name (App.config), made before any test as scripts/start.sh makes them.
''' </summary>
<SetUpFixture>
Public Class Setup
    <OneTimeSetUp>
    Public Sub MakeProgramFolders()
        For Each folder As String In {"IncomingFiles", "ReturnFiles", "strProvLetters", "strTemplateFolder", "repFolder"}
            IO.Directory.CreateDirectory(CStr(RenvaTro.My.MySettings.Default(folder)))
        Next
        IO.Directory.CreateDirectory(IO.Path.Combine(CStr(RenvaTro.My.MySettings.Default("IncomingFiles")), "Backup"))
    End Sub
End Class
