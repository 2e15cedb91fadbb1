<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the program's forms on the test's thread. Under Mono a MsgBox is a modal form, so a timer
' finds each modal window in Application.OpenForms, notes its text and answers it.
Module Helpers

    ' Runs action and answers each modal window it opens: by answer, or else by closing it.
    ' Returns the texts of the windows seen, a MsgBox by its message.
    Function Dialogs(ByVal action As Action, Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.Modal AndAlso answered.Add(f) Then
                                           Dim message As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                           seen.Add(If(message Is Nothing, f.Text, CStr(message.GetValue(f))))
                                           f.BeginInvoke(Sub() If answer Is Nothing Then f.Close() Else answer(f))
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

    ' Starts the main form as Sub Main does, with Settings.xml holding key (none when key is Nothing).
    Function StartForm(ByVal key As String, ByRef seen As List(Of String)) As frmZIPCodeWorldUS
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        If key IsNot Nothing Then
            File.WriteAllText("Settings.xml", "<Settings><Setting><LICENSEKEY>" & key & "</LICENSEKEY></Setting></Settings>")
        End If
        Dim form As New frmZIPCodeWorldUS()
        seen = Dialogs(AddressOf form.Show)
        Return form
    End Function

    Sub ClickToolBar(ByVal form As frmZIPCodeWorldUS, ByVal button As ToolBarButton)
        GetType(ToolBar).GetMethod("OnButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.ToolBar1, New Object() {New ToolBarButtonClickEventArgs(button)})
    End Sub

    ' A path in the checkout, from the test's output folder bin/<Configuration>/net48.
    Function RepoPath(ByVal ParamArray parts() As String) As String
        Return Path.GetFullPath(Path.Combine(New String() {AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."}.Concat(parts).ToArray()))
    End Function

    ' Runs action with the xdg-open stand-in from stubs/bin first on PATH; returns the address it was handed.
    Function Opened(ByVal action As Action) As String
        Dim log As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Environment.SetEnvironmentVariable("PATH", RepoPath("stubs", "bin") & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        action()
        For i As Integer = 1 To 50
            If New FileInfo(log).Length > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return File.ReadAllText(log).Trim()
    End Function

    Function CallPrivate(ByVal form As Form, ByVal name As String) As Object
        Return form.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, Nothing)
    End Function

End Module
