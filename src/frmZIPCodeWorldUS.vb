''' <summary>
''' Windows Forms window that looks up a US ZIP code through a web service and shows the returned
''' demographic, geographic and time-zone fields in text boxes. On load it warns if no connection is
''' available, then reads the stored license key from Settings.xml and closes itself if that fails;
''' otherwise CheckPanel copies the key into txtLicense and shows or hides the subscribe button. A
''' search validates the key and lookup text, saves the key back to settings, calls the service,
''' fills the result boxes and then shows message and credit notices. The License_Key value is the
''' shared state that ties loading, saving, clearing and the toolbar's subscribe link together.
''' </summary>
Public Class frmZIPCodeWorldUS

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Main Program"

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for its UI thread; Application.Run keeps the
    ''' message loop going until this form closes.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()

        Application.Run(New frmZIPCodeWorldUS)
    End Sub

#End Region

#Region "ZIPCodeWorld US New - Windows Application"

    Private Sub frmZIPCodeWorldUS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only a warning: loading continues without a connection, and the search itself will
        ' surface any network failure.
        If IsConnectionAvailable() = False Then
            MsgBox("Your internet connection is not available. Please connect before perform search.", MsgBoxStyle.Exclamation, "SymeZa Message")
        End If

        ' Setting must run before CheckPanel because it is what fills License_Key from the
        ' settings file.
        If Setting() = False Then
            Me.Close()
        Else
            CheckPanel()
        End If

    End Sub

    Private Sub CheckPanel()

        txtLicense.Text = License_Key

        ' An empty stored key hides the subscribe button, since the subscribe link carries the
        ' key.
        If License_Key = "" Then
            btnSubscribe.Visible = False
        Else
            btnSubscribe.Visible = True
        End If


    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        ' Dispatch is by the button's caption, so renaming a toolbar button's text silently stops
        ' its action.
        Select Case e.Button.Text
            Case "Free License"

                Dim freeForm As New frmFreeLicense()
                freeForm.Owner = Me
                freeForm.ShowDialog(Me)
                freeForm = Nothing

            Case "Subscribe"

                ' The current stored key, not the text box, is appended to the subscribe page's
                ' query string.
                OpenWebPage("http://www.symeza.com/subscribe.aspx?packageid=5&license=" + License_Key)

            Case "About"

                Dim aboutForm As New frmAbout()
                aboutForm.Owner = Me
                aboutForm.ShowDialog(Me)
                aboutForm = Nothing

            Case "Exit"

                If MsgBox("Do you want to Exit?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, "Confirm") = MsgBoxResult.Yes Then
                    Close()
                End If

        End Select

    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtAreaCode.Text = ""
        txtAverage.Text = ""
        txtBlackPopulation.Text = ""
        txtCBSA.Text = ""
        txtCBSADiv.Text = ""
        txtCBSATitle.Text = ""
        txtCity.Text = ""
        txtCityABBR.Text = ""
        txtCityName.Text = ""
        txtCityType.Text = ""
        txtCountiesArea.Text = ""
        txtCountyFIPS.Text = ""
        txtCountyName.Text = ""
        txtCreditsAvailable.Text = ""
        txtDayLightSaving.Text = ""
        txtElevation.Text = ""
        txtHispanicPopulation.Text = ""
        txtHouseholds.Text = ""
        txtIncome.Text = ""
        txtLatitude.Text = ""
        txtLongitude.Text = ""
        ' The license box is restored to the stored key rather than blanked, so a clear never
        ' loses the license.
        txtLicense.Text = License_Key
        txtLookup.Text = ""
        txtMessage.Text = ""
        txtMSA.Text = ""
        txtPersons.Text = ""
        txtState.Text = ""
        txtStateFIPS.Text = ""
        txtPMSA.Text = ""
        txtTimeZone.Text = ""
        txtWhitePopulation.Text = ""
        txtZIPCode.Text = ""
        txtZIPcodePopulation.Text = ""
    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click

        If txtLicense.Text = "" Then
            MsgBox("Please enter license key.", MsgBoxStyle.Exclamation, "ZIPCodeWorld Message")
            Exit Sub
        End If

        ' Together with the next check, a key must be at least 12 characters after trimming and
        ' begin with "05"; for example "05ABCDEFGHIJ" passes while "05ABC" fails here.
        If txtLicense.Text.Trim.Length < 12 Then
            MsgBox("Invalid license key.", MsgBoxStyle.Exclamation, "ZIPCodeWorld Message")
            Exit Sub
        End If

        If txtLicense.Text.Substring(0, 2) <> "05" Then
            MsgBox("Invalid license key", MsgBoxStyle.Exclamation, "ZIPCodeWorld Message")
            Exit Sub
        End If

        If txtLookup.Text.Trim() = "" Then
            MsgBox("ZIP code cannot be empty.", MsgBoxStyle.Exclamation, "ZIPCodeWorld Message")
            Exit Sub
        End If


        ' The key is saved before the lookup runs, so it is kept even if the search fails; a save
        ' error is reported but does not stop the lookup.
        SaveSetting()

        Process()

    End Sub

#Region "Set Setting"

    Private Sub SaveSetting()
        Try
            'Set XML Setting File
            License_Key = txtLicense.Text

            'Save File
            [Global].SaveSetting()

        Catch excError As Exception
            MsgBox("SaveSetting-" & excError.Message, MsgBoxStyle.Exclamation, "ZIPCodeWorld Message")
        End Try
    End Sub

#End Region

#Region "ZIPCodeWorldUS Process"

    Private Sub Process()
        Dim webService As New ZIPCodeWorldUS_WebService.ZIPCodeWorldUS_WebService()
        Dim ret As ZIPCodeWorldUS_WebService.ZIPCODEWORLD_US

        Try

            ' The lookup and license text go to the service as typed, untrimmed.
            ret = webService.ZIPCodeWorld_US(txtLookup.Text, txtLicense.Text)

            txtAreaCode.Text = ret.AREA_CODE
            txtCreditsAvailable.Text = ret.CREDITSAVAILABLE
            txtMessage.Text = ret.MESSAGE

            txtAverage.Text = ret.AVERAGE_HOUSE_VALUE
            txtBlackPopulation.Text = ret.BLACK_POPULATION
            txtCBSA.Text = ret.CBSA
            txtCBSADiv.Text = ret.CBSA_DIV
            txtCBSATitle.Text = ret.CBSA_TITLE
            txtCity.Text = ret.CITY
            txtCityABBR.Text = ret.CITY_ALIAS_ABBR
            txtCityName.Text = ret.CITY_ALIAS_NAME
            txtCityType.Text = ret.CITY_TYPE
            txtCountiesArea.Text = ret.COUNTIES_AREA
            txtCountyFIPS.Text = ret.COUNTY_FIPS
            txtCountyName.Text = ret.COUNTY_NAME
            txtDayLightSaving.Text = ret.DAY_LIGHT_SAVING
            txtElevation.Text = ret.ELEVATION
            txtHispanicPopulation.Text = ret.HISPANIC_POPULATION
            txtHouseholds.Text = ret.HOUSEHOLDS_PER_ZIPCODE
            txtIncome.Text = ret.INCOME_PER_HOUSEHOLD
            txtLatitude.Text = ret.LATITUDE
            txtLongitude.Text = ret.LONGITUDE
            txtMSA.Text = ret.MSA2000
            txtPersons.Text = ret.PERSONS_PER_HOUSEHOLD
            txtPMSA.Text = ret.PMSA
            txtState.Text = ret.STATE
            txtStateFIPS.Text = ret.STATE_FIPS
            txtTimeZone.Text = ret.TIME_ZONE
            txtWhitePopulation.Text = ret.WHITE_POPULATION
            txtZIPcodePopulation.Text = ret.ZIPCODE_POPULATION
            txtZIPCode.Text = ret.ZIP_CODE


            ' Result boxes are already filled before this point; a non-empty service message takes
            ' precedence and skips the credit notices.
            If ret.MESSAGE <> "" Then
                MsgBox(ret.MESSAGE, MsgBoxStyle.Exclamation, "ZIPCodeWorld Message")
                Exit Sub
            End If

            ' Credits are parsed as numbers: 5 gives the low-credit notice, 0 the no-credit
            ' notice, and 11 or any negative value shows nothing.
            If CDbl(ret.CREDITSAVAILABLE) <= 10 And CDbl(ret.CREDITSAVAILABLE) > 0 Then
                MsgBox("You have less than 10 credits available in your free license account. Please click subcribe button to get more credits", MsgBoxStyle.Information, "ZIPCodeWorld Message")
                Exit Sub
            End If

            If CDbl(ret.CREDITSAVAILABLE) = 0 Then
                MsgBox("You have no credit to perform query. Please click subcribe button to get more credits", MsgBoxStyle.Information, "ZIPCodeWorld Message")
                Exit Sub
            End If

        Catch excError As Exception

            ' Also catches CDbl failing on a non-numeric credit value, along with service or
            ' network errors.
            MsgBox("Process-" + excError.Message, MsgBoxStyle.Exclamation, "ZIPCodeWorld Message")
        End Try
    End Sub

#End Region
    Private Sub frmZIPCodeWorldUS_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs each time the form regains focus, such as after a modal dialog closes, so a key
        ' typed but not yet saved by a search is replaced by the stored one.
        CheckPanel()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        OpenWebPage("http://www.symeza.com")
    End Sub

#Region "Setting"

    Private Function Setting() As Boolean
        Dim settingDS As New DataSet()

        Try
            ' The relative path is resolved against the process's current working directory, not
            ' necessarily the executable's folder.
            If System.IO.File.Exists("Settings.xml") = True Then
                'Read File
                settingDS.ReadXml("Settings.xml")

                ' Reads the LICENSEKEY column of the first row of the first table; a missing
                ' table, row or column throws and is caught below, returning False.
                License_Key = settingDS.Tables(0).Rows(0).Item("LICENSEKEY")

                Return True
            Else
                MsgBox("Not able to locate settings.xml. The system will close automatically.", MsgBoxStyle.Critical, "ZIPCodeWorld Message")
                Return False
            End If

        Catch excError As Exception
            MsgBox(excError.Message, MsgBoxStyle.Exclamation, "ZIPCodeWorld Message")
            Return False
        Finally
            ' Runs on every path, including both Return statements and the error branch.
            settingDS.Dispose()
        End Try
    End Function

#End Region

#End Region

End Class
