Imports System.Configuration

''' <summary>
''' Starts the SMS web service stand-in from stubs/ once, on the port that the test project's config
''' file gives the client's setting DorneVel_MyAPI_API. Mono's settings provider reads the config of
''' the entry assembly, which a test domain lacks, so the value is read here and handed to the setting.
''' </summary>
Public Class StandIn

    Public Sub New()
        Dim settingsType As Type = GetType(DorneVel.MyAPI.API).Assembly.GetTypes().First(Function(t) t.Name = "MySettings")
        Dim section As ClientSettingsSection = CType(ConfigurationManager.GetSection("applicationSettings/" & settingsType.FullName), ClientSettingsSection)
        Dim url As String = section.Settings.Get("DorneVel_MyAPI_API").Value.ValueXml.InnerText
        Dim settings As ApplicationSettingsBase = CType(settingsType.GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
        settings("DorneVel_MyAPI_API") = url

        Dim server As New SmsServiceStub.StubServer(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "store.xml"))
        server.Start(New Uri(url).Port)
    End Sub

End Class
