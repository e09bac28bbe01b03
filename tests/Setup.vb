Imports System.Configuration

' Mono's settings provider reads the entry assembly's config (the test host's), not this test
' assembly's, so the connection setting of src/App.config is handed to My.Settings here.
Public Module Setup
    Public Sub UseAppConfig()
        Dim section = CType(ConfigurationManager.GetSection("applicationSettings/locadoraDVD.My.MySettings"), ClientSettingsSection)
        locadoraDVD.My.MySettings.Default("locadoraConnectionString") = section.Settings.Get("locadoraConnectionString").Value.ValueXml.InnerText
    End Sub
End Module
