Imports System.Configuration

''' <summary>
''' Mono reads application settings from the entry assembly's config file, and the test host has none:
''' give My.Settings the program's own CottagesConnectionString, from the program's config file.
''' </summary>
Public Module ProgramSettings
    Public Sub Load()
        Dim config = ConfigurationManager.OpenExeConfiguration(GetType(CottagesDataSet).Assembly.Location)
        Dim section = CType(config.GetSection("applicationSettings/Ch4_Cottages_Two_Tables.My.MySettings"), ClientSettingsSection)
        Global.Ch4_Cottages_Two_Tables.My.MySettings.Default("CottagesConnectionString") = section.Settings.Get("CottagesConnectionString").Value.ValueXml.InnerText
    End Sub
End Module
