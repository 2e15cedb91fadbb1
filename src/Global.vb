Module [Global]

    ' The saved license key, read from Settings.xml at start.
    Public License_Key As String = ""

    ' Writes License_Key back to Settings.xml in the shape Setting() reads.
    Public Sub SaveSetting()
        Dim settingDS As New DataSet("Settings")

        Try
            settingDS.Tables.Add("Setting").Columns.Add("LICENSEKEY")
            settingDS.Tables(0).Rows.Add(New Object() {License_Key})
            settingDS.WriteXml("Settings.xml")
        Finally
            settingDS.Dispose()
        End Try
    End Sub

    ' Whether the web service answers at the address from the setting.
    Public Function IsConnectionAvailable() As Boolean
        Try
            Dim url As New Uri(New ZIPCodeWorldUS_WebService.ZIPCodeWorldUS_WebService().Url)
            Dim client As New System.Net.Sockets.TcpClient(url.Host, url.Port)
            client.Close()
            Return True
        Catch
            Return False
        End Try
    End Function

    ' Opens a web page: through xdg-open on Unix, where Mono's Process.Start(url) cannot, and
    ' through Process.Start(url) elsewhere.
    Public Sub OpenWebPage(ByVal url As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", url)
        Else
            System.Diagnostics.Process.Start(url)
        End If
    End Sub

End Module
