Imports System.Configuration

''' <summary>
''' Under the test runner Mono's settings provider reads the runner's config, not this assembly's:
''' the program's settings are taken from this assembly's config (src/App.config) before any test.
''' </summary>
<SetUpFixture>
Public Class Setup
    <OneTimeSetUp>
    Public Sub LoadProgramSettings()
        For Each name As String In {"applicationSettings/RenvaTro.My.MySettings", "userSettings/RenvaTro.My.MySettings"}
            Dim section = CType(ConfigurationManager.GetSection(name), ClientSettingsSection)
            For Each s As SettingElement In section.Settings
                RenvaTro.My.MySettings.Default(s.Name) = s.Value.ValueXml.InnerText
            Next
        Next
        For Each folder As String In {"IncomingFiles", "ReturnFiles", "strProvLetters", "strTemplateFolder", "repFolder"}
            IO.Directory.CreateDirectory(CStr(RenvaTro.My.MySettings.Default(folder)))
        Next
    End Sub
End Class
