' The jobs that call the web service, against the stand-in from stubs/, which refuses every key.
Public Class ServiceTests
    Implements IClassFixture(Of StandIn)

    <Fact>
    Public Sub Lookup_ShowsTheServiceMessage()
        Dim seen As List(Of String) = Nothing
        ' With the service listening, start opens no window at all.
        Dim form As frmZIPCodeWorldUS = StartForm("", seen)
        Assert.Empty(seen)
        form.txtLicense.Text = "not-a-key"
        form.txtLookup.Text = "10001"
        ' The service answers every key with only a message. Process must show it both in
        ' txtMessage and as the one window, and leave the credits box empty.
        seen = Dialogs(Sub() CallPrivate(form, "Process"))
        Assert.NotEqual("", form.txtMessage.Text)
        Assert.Equal({form.txtMessage.Text}, seen)
        Assert.Equal("", form.txtCreditsAvailable.Text)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub FreeLicense_AsksForEmailAndShowsTheRefusal()
        Dim form As frmZIPCodeWorldUS = StartForm("", Nothing)
        ' The answer drives frmFreeLicense and closes every other modal window, which here are its
        ' message boxes. The first Submit has no address, the second is refused by the service,
        ' and then Close ends the dialog.
        Dim seen As List(Of String) = Dialogs(Sub() ClickToolBar(form, form.btnFreeLicense), Sub(f)
                                                                                                 Dim dialog As frmFreeLicense = TryCast(f, frmFreeLicense)
                                                                                                 If dialog Is Nothing Then
                                                                                                     f.Close()
                                                                                                     Return
                                                                                                 End If
                                                                                                 dialog.btnSubmit.PerformClick()
                                                                                                 dialog.txtEmail.Text = "user@example.com"
                                                                                                 dialog.btnSubmit.PerformClick()
                                                                                                 dialog.btnClose.PerformClick()
                                                                                             End Sub)
        ' The window texts come in order: the dialog's title, the empty-address message, then the
        ' refusal after "FreeLicense-". License_Key stays "" because the call throws before the
        ' assignment.
        Assert.Equal({"Free License", "E-mail address cannot be empty.", "FreeLicense-No free license key can be issued."}, seen)
        Assert.Equal("", [Global].License_Key)
        form.Dispose()
    End Sub

End Class

' Starts the web service stand-in from stubs/ at the address in App.config, and stops it after.
Public Class StandIn
    Implements IDisposable

    Private ReadOnly service As System.Diagnostics.Process

    Public Sub New()
        ' The configuration is the name of the folder above the output folder:
        ' ".../bin/Debug/net48/" is trimmed of its last separator so that Parent is "Debug".
        Dim configuration As String = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)).Parent.Name
        Dim dll As String = RepoPath("stubs", "ZIPCodeWorldUSService", "bin", configuration, "net10.0", "ZIPCodeWorldUSService.dll")
        ' GetLeftPart(Authority) keeps only scheme, host and port, so the service listens where
        ' the proxy connects.
        Dim url As String = New Uri(New ZIPCodeWorldUS_WebService.ZIPCodeWorldUS_WebService().Url).GetLeftPart(UriPartial.Authority)
        ' dotnet is started directly rather than through the shell, with the dll path quoted in
        ' case it holds spaces.
        service = System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo("dotnet", """" & dll & """ --urls " & url) With {.UseShellExecute = False})
        ' Polls for up to 100 tries of 200 ms, about 20 seconds, and goes on even if the port
        ' never answers.
        For i As Integer = 1 To 100
            If IsConnectionAvailable() Then Exit For
            Threading.Thread.Sleep(200)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' WaitForExit after Kill makes sure the process has ended before Dispose returns.
        service.Kill()
        service.WaitForExit()
    End Sub

End Class
