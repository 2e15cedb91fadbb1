' The jobs that need no web service; the stand-in is not running while these run.
Public Class FormTests

    <Fact>
    Public Sub Start_WarnsWithoutServiceAndShowsSavedKey()
        ' With no service listening, the connection warning must be the only window opened at
        ' start, and the saved key still fills the box and shows Subscribe.
        Dim seen As List(Of String) = Nothing
        Dim form As frmZIPCodeWorldUS = StartForm("saved-key", seen)
        Assert.Equal({"Your internet connection is not available. Please connect before perform search."}, seen)
        Assert.Equal("saved-key", form.txtLicense.Text)
        Assert.True(form.btnSubscribe.Visible)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub Start_HidesSubscribeWithoutSavedKey()
        ' An empty saved key counts as no key, so Subscribe is hidden.
        Dim form As frmZIPCodeWorldUS = StartForm("", Nothing)
        Assert.False(form.btnSubscribe.Visible)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub Start_ClosesWithoutSettingsFile()
        Dim seen As List(Of String) = Nothing
        ' Nothing makes StartForm write no Settings.xml at all, and only the last window text seen
        ' is checked.
        Dim form As frmZIPCodeWorldUS = StartForm(Nothing, seen)
        Assert.Equal("Not able to locate settings.xml. The system will close automatically.", seen.Last())
        Assert.False(form.Visible)
    End Sub

    ''' <summary>
    ''' Each key is refused before any lookup, so exactly one message appears and License_Key stays
    ''' "". An empty key asks for one, while a padded short key and a twelve-digit key are both
    ''' called invalid, the second message without a full stop.
    ''' </summary>
    <Theory>
    <InlineData("", "Please enter license key.")>
    <InlineData("  short key   ", "Invalid license key.")>
    <InlineData("123456789012", "Invalid license key")>
    Public Sub Process_ChecksKeyBeforeLookup(ByVal key As String, ByVal expected As String)
        Dim form As frmZIPCodeWorldUS = StartForm("", Nothing)
        form.txtLicense.Text = key
        form.txtLookup.Text = "10001"
        Assert.Equal({expected}, Dialogs(AddressOf form.btnProcess.PerformClick))
        Assert.Equal("", [Global].License_Key)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub SaveSetting_KeyIsReadBackAtNextStart()
        Dim form As frmZIPCodeWorldUS = StartForm("", Nothing)
        form.txtLicense.Text = "not-a-key"
        ' The form's private SaveSetting is reached by reflection and saves the text in
        ' txtLicense.
        CallPrivate(form, "SaveSetting")
        form.Dispose()
        ' Clearing License_Key means the second form can only get its key back from the file,
        ' which it finds because the current folder is still StartForm's.
        [Global].License_Key = ""
        Dim again As New frmZIPCodeWorldUS()
        ' Show runs inside Dialogs so the connection warning is answered.
        Dialogs(AddressOf again.Show)
        Assert.Equal("not-a-key", again.txtLicense.Text)
        Assert.True(again.btnSubscribe.Visible)
        again.Dispose()
    End Sub

    <Fact>
    Public Sub Clear_EmptiesResultsAndRestoresSavedKey()
        Dim form As frmZIPCodeWorldUS = StartForm("saved-key", Nothing)
        ' The result boxes are the text boxes in GroupBox3. Clear must empty them and the lookup
        ' box and put back the saved key, not the edited text.
        Dim results As TextBox() = form.GroupBox3.Controls.OfType(Of TextBox)().ToArray()
        For Each box As TextBox In results
            box.Text = "filled"
        Next
        form.txtLookup.Text = "10001"
        form.txtLicense.Text = "edited"
        form.btnClear.PerformClick()
        Assert.All(results, Sub(box) Assert.Equal("", box.Text))
        Assert.Equal("", form.txtLookup.Text)
        Assert.Equal("saved-key", form.txtLicense.Text)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub About_ShowsNameAndVersion()
        Dim form As frmZIPCodeWorldUS = StartForm("", Nothing)
        Dim about As frmAbout = Nothing
        ' The About button opens frmAbout modally, and the answer closes it through OK. Title and
        ' version come from the assembly name.
        Dialogs(Sub() ClickToolBar(form, form.btnAbout), Sub(f)
                                                             about = DirectCast(f, frmAbout)
                                                             about.btnOK.PerformClick()
                                                         End Sub)
        Assert.Equal("ZIPCodeWorldUSDesktop", about.lblTitle.Text)
        Assert.Equal("Version 1.0.0.0", about.lblVersion.Text)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub Subscribe_OpensPageWithSavedKey()
        Dim form As frmZIPCodeWorldUS = StartForm("saved-key", Nothing)
        form.txtLicense.Text = "edited"
        ' The key in the address is the saved one, not the text edited in the box.
        Dim address As String = Opened(Sub() ClickToolBar(form, form.btnSubscribe))
        Assert.StartsWith("http://", address)
        Assert.EndsWith("&license=saved-key", address)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub Logo_OpensWebSite()
        Dim form As frmZIPCodeWorldUS = StartForm("", Nothing)
        ' Control.OnClick is protected, so the logo click is raised through reflection.
        Assert.StartsWith("http://", Opened(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.PictureBox1, New Object() {EventArgs.Empty})))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub Exit_ClosesOnlyWhenConfirmed()
        Dim form As frmZIPCodeWorldUS = StartForm("", Nothing)
        ' Answering No keeps the form shown, and answering Yes disposes it.
        Assert.Equal({"Do you want to Exit?"}, Dialogs(Sub() ClickToolBar(form, form.btnExit), Sub(f) f.DialogResult = DialogResult.No))
        Assert.True(form.Visible)
        Dialogs(Sub() ClickToolBar(form, form.btnExit), Sub(f) f.DialogResult = DialogResult.Yes)
        Assert.True(form.IsDisposed)
    End Sub

End Class
