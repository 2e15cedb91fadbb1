Partial Class frmZIPCodeWorldUS
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents btnFreeLicense As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnSubscribe As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnSettings As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnAbout As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnExit As System.Windows.Forms.ToolBarButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLicense As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnProcess As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtCreditsAvailable As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAreaCode As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents txtZIPCode As System.Windows.Forms.TextBox
    Friend WithEvents txtZIPcodePopulation As System.Windows.Forms.TextBox
    Friend WithEvents txtElevation As System.Windows.Forms.TextBox
    Friend WithEvents txtHispanicPopulation As System.Windows.Forms.TextBox
    Friend WithEvents txtHouseholds As System.Windows.Forms.TextBox
    Friend WithEvents txtIncome As System.Windows.Forms.TextBox
    Friend WithEvents txtCityType As System.Windows.Forms.TextBox
    Friend WithEvents txtCountyName As System.Windows.Forms.TextBox
    Friend WithEvents txtBlackPopulation As System.Windows.Forms.TextBox
    Friend WithEvents txtWhitePopulation As System.Windows.Forms.TextBox
    Friend WithEvents txtCBSADiv As System.Windows.Forms.TextBox
    Friend WithEvents txtCBSA As System.Windows.Forms.TextBox
    Friend WithEvents txtPMSA As System.Windows.Forms.TextBox
    Friend WithEvents txtCBSATitle As System.Windows.Forms.TextBox
    Friend WithEvents txtCountiesArea As System.Windows.Forms.TextBox
    Friend WithEvents txtMSA As System.Windows.Forms.TextBox
    Friend WithEvents txtCityABBR As System.Windows.Forms.TextBox
    Friend WithEvents txtPersons As System.Windows.Forms.TextBox
    Friend WithEvents txtDayLightSaving As System.Windows.Forms.TextBox
    Friend WithEvents txtAverage As System.Windows.Forms.TextBox
    Friend WithEvents txtLatitude As System.Windows.Forms.TextBox
    Friend WithEvents txtLongitude As System.Windows.Forms.TextBox
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents txtStateFIPS As System.Windows.Forms.TextBox
    Friend WithEvents txtCountyFIPS As System.Windows.Forms.TextBox
    Friend WithEvents txtCityName As System.Windows.Forms.TextBox
    Friend WithEvents txtTimeZone As System.Windows.Forms.TextBox
    Friend WithEvents txtLookup As System.Windows.Forms.TextBox
#End Region

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZIPCodeWorldUS))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.btnFreeLicense = New System.Windows.Forms.ToolBarButton
        Me.btnSubscribe = New System.Windows.Forms.ToolBarButton
        Me.btnSettings = New System.Windows.Forms.ToolBarButton
        Me.btnAbout = New System.Windows.Forms.ToolBarButton
        Me.btnExit = New System.Windows.Forms.ToolBarButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtLicense = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtLookup = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnProcess = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtZIPcodePopulation = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtElevation = New System.Windows.Forms.TextBox
        Me.txtHispanicPopulation = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtHouseholds = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtIncome = New System.Windows.Forms.TextBox
        Me.txtCityType = New System.Windows.Forms.TextBox
        Me.txtCountyName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtBlackPopulation = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtWhitePopulation = New System.Windows.Forms.TextBox
        Me.txtCBSADiv = New System.Windows.Forms.TextBox
        Me.txtCBSA = New System.Windows.Forms.TextBox
        Me.txtPMSA = New System.Windows.Forms.TextBox
        Me.txtCBSATitle = New System.Windows.Forms.TextBox
        Me.txtCountiesArea = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtMSA = New System.Windows.Forms.TextBox
        Me.txtCityABBR = New System.Windows.Forms.TextBox
        Me.txtPersons = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtDayLightSaving = New System.Windows.Forms.TextBox
        Me.txtAverage = New System.Windows.Forms.TextBox
        Me.txtLatitude = New System.Windows.Forms.TextBox
        Me.txtLongitude = New System.Windows.Forms.TextBox
        Me.txtMessage = New System.Windows.Forms.TextBox
        Me.txtCreditsAvailable = New System.Windows.Forms.TextBox
        Me.txtStateFIPS = New System.Windows.Forms.TextBox
        Me.txtCountyFIPS = New System.Windows.Forms.TextBox
        Me.txtCityName = New System.Windows.Forms.TextBox
        Me.txtAreaCode = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtState = New System.Windows.Forms.TextBox
        Me.txtZIPCode = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtTimeZone = New System.Windows.Forms.TextBox
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(48, 48)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(580, 78)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.btnFreeLicense, Me.btnSubscribe, Me.btnSettings, Me.btnAbout, Me.btnExit})
        Me.ToolBar1.ButtonSize = New System.Drawing.Size(48, 48)
        Me.ToolBar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(536, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(288, 72)
        Me.ToolBar1.TabIndex = 0
        '
        'btnFreeLicense
        '
        Me.btnFreeLicense.ImageIndex = 0
        Me.btnFreeLicense.Text = "Free License"
        '
        'btnSubscribe
        '
        Me.btnSubscribe.ImageIndex = 1
        Me.btnSubscribe.Text = "Subscribe"
        '
        'btnSettings
        '
        Me.btnSettings.ImageIndex = 2
        Me.btnSettings.Text = "Settings"
        Me.btnSettings.Visible = False
        '
        'btnAbout
        '
        Me.btnAbout.ImageIndex = 3
        Me.btnAbout.Text = "About"
        '
        'btnExit
        '
        Me.btnExit.ImageIndex = 4
        Me.btnExit.Text = "Exit"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtLicense)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtLookup)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.btnClear)
        Me.GroupBox2.Controls.Add(Me.btnProcess)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 88)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(808, 56)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Web Service"
        '
        'txtLicense
        '
        Me.txtLicense.Location = New System.Drawing.Point(352, 24)
        Me.txtLicense.Name = "txtLicense"
        Me.txtLicense.Size = New System.Drawing.Size(144, 20)
        Me.txtLicense.TabIndex = 33
        Me.txtLicense.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(264, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "License Key"
        '
        'txtLookup
        '
        Me.txtLookup.Location = New System.Drawing.Point(104, 24)
        Me.txtLookup.Name = "txtLookup"
        Me.txtLookup.Size = New System.Drawing.Size(144, 20)
        Me.txtLookup.TabIndex = 1
        Me.txtLookup.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ZIP Code"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(656, 23)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.TabIndex = 9
        Me.btnClear.Text = "&Clear"
        '
        'btnProcess
        '
        Me.btnProcess.Location = New System.Drawing.Point(560, 23)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.TabIndex = 8
        Me.btnProcess.Text = "&Process"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.txtZIPcodePopulation)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.txtElevation)
        Me.GroupBox3.Controls.Add(Me.txtHispanicPopulation)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.txtHouseholds)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtIncome)
        Me.GroupBox3.Controls.Add(Me.txtCityType)
        Me.GroupBox3.Controls.Add(Me.txtCountyName)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtBlackPopulation)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.txtWhitePopulation)
        Me.GroupBox3.Controls.Add(Me.txtCBSADiv)
        Me.GroupBox3.Controls.Add(Me.txtCBSA)
        Me.GroupBox3.Controls.Add(Me.txtPMSA)
        Me.GroupBox3.Controls.Add(Me.txtCBSATitle)
        Me.GroupBox3.Controls.Add(Me.txtCountiesArea)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.txtMSA)
        Me.GroupBox3.Controls.Add(Me.txtCityABBR)
        Me.GroupBox3.Controls.Add(Me.txtPersons)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.txtDayLightSaving)
        Me.GroupBox3.Controls.Add(Me.txtAverage)
        Me.GroupBox3.Controls.Add(Me.txtLatitude)
        Me.GroupBox3.Controls.Add(Me.txtLongitude)
        Me.GroupBox3.Controls.Add(Me.txtMessage)
        Me.GroupBox3.Controls.Add(Me.txtCreditsAvailable)
        Me.GroupBox3.Controls.Add(Me.txtStateFIPS)
        Me.GroupBox3.Controls.Add(Me.txtCountyFIPS)
        Me.GroupBox3.Controls.Add(Me.txtCityName)
        Me.GroupBox3.Controls.Add(Me.txtAreaCode)
        Me.GroupBox3.Controls.Add(Me.txtCity)
        Me.GroupBox3.Controls.Add(Me.txtState)
        Me.GroupBox3.Controls.Add(Me.txtZIPCode)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.txtTimeZone)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 152)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(808, 300)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Results"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(552, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 63
        Me.Label7.Text = "Elevation"
        '
        'txtZIPcodePopulation
        '
        Me.txtZIPcodePopulation.Location = New System.Drawing.Point(392, 144)
        Me.txtZIPcodePopulation.Name = "txtZIPcodePopulation"
        Me.txtZIPcodePopulation.ReadOnly = True
        Me.txtZIPcodePopulation.Size = New System.Drawing.Size(135, 20)
        Me.txtZIPcodePopulation.TabIndex = 62
        Me.txtZIPcodePopulation.Text = ""
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(16, 264)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(88, 23)
        Me.Label26.TabIndex = 61
        Me.Label26.Text = "Message"
        '
        'txtElevation
        '
        Me.txtElevation.Location = New System.Drawing.Point(656, 240)
        Me.txtElevation.Name = "txtElevation"
        Me.txtElevation.ReadOnly = True
        Me.txtElevation.Size = New System.Drawing.Size(135, 20)
        Me.txtElevation.TabIndex = 60
        Me.txtElevation.Text = ""
        '
        'txtHispanicPopulation
        '
        Me.txtHispanicPopulation.Location = New System.Drawing.Point(656, 216)
        Me.txtHispanicPopulation.Name = "txtHispanicPopulation"
        Me.txtHispanicPopulation.ReadOnly = True
        Me.txtHispanicPopulation.Size = New System.Drawing.Size(135, 20)
        Me.txtHispanicPopulation.TabIndex = 59
        Me.txtHispanicPopulation.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(552, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 23)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Hispanic Population"
        '
        'txtHouseholds
        '
        Me.txtHouseholds.Location = New System.Drawing.Point(392, 240)
        Me.txtHouseholds.Name = "txtHouseholds"
        Me.txtHouseholds.ReadOnly = True
        Me.txtHouseholds.Size = New System.Drawing.Size(135, 20)
        Me.txtHouseholds.TabIndex = 57
        Me.txtHouseholds.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(264, 240)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 23)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "Households per ZIP Code"
        '
        'txtIncome
        '
        Me.txtIncome.Location = New System.Drawing.Point(392, 216)
        Me.txtIncome.Name = "txtIncome"
        Me.txtIncome.ReadOnly = True
        Me.txtIncome.Size = New System.Drawing.Size(135, 20)
        Me.txtIncome.TabIndex = 55
        Me.txtIncome.Text = ""
        '
        'txtCityType
        '
        Me.txtCityType.Location = New System.Drawing.Point(104, 240)
        Me.txtCityType.Name = "txtCityType"
        Me.txtCityType.ReadOnly = True
        Me.txtCityType.Size = New System.Drawing.Size(135, 20)
        Me.txtCityType.TabIndex = 53
        Me.txtCityType.Text = ""
        '
        'txtCountyName
        '
        Me.txtCountyName.Location = New System.Drawing.Point(104, 216)
        Me.txtCountyName.Name = "txtCountyName"
        Me.txtCountyName.ReadOnly = True
        Me.txtCountyName.Size = New System.Drawing.Size(135, 20)
        Me.txtCountyName.TabIndex = 51
        Me.txtCountyName.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(264, 216)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 23)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "Income per Household"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 240)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "City Type"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "County Name"
        '
        'txtBlackPopulation
        '
        Me.txtBlackPopulation.Location = New System.Drawing.Point(656, 192)
        Me.txtBlackPopulation.Name = "txtBlackPopulation"
        Me.txtBlackPopulation.ReadOnly = True
        Me.txtBlackPopulation.Size = New System.Drawing.Size(135, 20)
        Me.txtBlackPopulation.TabIndex = 49
        Me.txtBlackPopulation.Text = ""
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(552, 192)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 48
        Me.Label35.Text = "Black Population"
        '
        'txtWhitePopulation
        '
        Me.txtWhitePopulation.Location = New System.Drawing.Point(656, 168)
        Me.txtWhitePopulation.Name = "txtWhitePopulation"
        Me.txtWhitePopulation.ReadOnly = True
        Me.txtWhitePopulation.Size = New System.Drawing.Size(135, 20)
        Me.txtWhitePopulation.TabIndex = 47
        Me.txtWhitePopulation.Text = ""
        '
        'txtCBSADiv
        '
        Me.txtCBSADiv.Location = New System.Drawing.Point(656, 120)
        Me.txtCBSADiv.Name = "txtCBSADiv"
        Me.txtCBSADiv.ReadOnly = True
        Me.txtCBSADiv.Size = New System.Drawing.Size(135, 20)
        Me.txtCBSADiv.TabIndex = 43
        Me.txtCBSADiv.Text = ""
        '
        'txtCBSA
        '
        Me.txtCBSA.Location = New System.Drawing.Point(656, 96)
        Me.txtCBSA.Name = "txtCBSA"
        Me.txtCBSA.ReadOnly = True
        Me.txtCBSA.Size = New System.Drawing.Size(135, 20)
        Me.txtCBSA.TabIndex = 41
        Me.txtCBSA.Text = ""
        '
        'txtPMSA
        '
        Me.txtPMSA.Location = New System.Drawing.Point(656, 72)
        Me.txtPMSA.Name = "txtPMSA"
        Me.txtPMSA.ReadOnly = True
        Me.txtPMSA.Size = New System.Drawing.Size(135, 20)
        Me.txtPMSA.TabIndex = 39
        Me.txtPMSA.Text = ""
        '
        'txtCBSATitle
        '
        Me.txtCBSATitle.Location = New System.Drawing.Point(656, 144)
        Me.txtCBSATitle.Name = "txtCBSATitle"
        Me.txtCBSATitle.ReadOnly = True
        Me.txtCBSATitle.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtCBSATitle.Size = New System.Drawing.Size(135, 20)
        Me.txtCBSATitle.TabIndex = 45
        Me.txtCBSATitle.Text = ""
        '
        'txtCountiesArea
        '
        Me.txtCountiesArea.Location = New System.Drawing.Point(656, 24)
        Me.txtCountiesArea.Name = "txtCountiesArea"
        Me.txtCountiesArea.ReadOnly = True
        Me.txtCountiesArea.Size = New System.Drawing.Size(135, 20)
        Me.txtCountiesArea.TabIndex = 35
        Me.txtCountiesArea.Text = ""
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(552, 168)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 46
        Me.Label36.Text = "White Population"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(552, 144)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 44
        Me.Label37.Text = "CBSA Title"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(552, 120)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 42
        Me.Label38.Text = "CBSA Div"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(552, 96)
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 40
        Me.Label39.Text = "CBSA"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(552, 72)
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 38
        Me.Label40.Text = "PMSA"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(552, 48)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 36
        Me.Label41.Text = "MSA2000"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(552, 24)
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 34
        Me.Label42.Text = "Counties Area"
        '
        'txtMSA
        '
        Me.txtMSA.Location = New System.Drawing.Point(656, 48)
        Me.txtMSA.Name = "txtMSA"
        Me.txtMSA.ReadOnly = True
        Me.txtMSA.Size = New System.Drawing.Size(135, 20)
        Me.txtMSA.TabIndex = 37
        Me.txtMSA.Text = ""
        '
        'txtCityABBR
        '
        Me.txtCityABBR.Location = New System.Drawing.Point(104, 120)
        Me.txtCityABBR.Name = "txtCityABBR"
        Me.txtCityABBR.ReadOnly = True
        Me.txtCityABBR.Size = New System.Drawing.Size(135, 20)
        Me.txtCityABBR.TabIndex = 9
        Me.txtCityABBR.Text = ""
        '
        'txtPersons
        '
        Me.txtPersons.Location = New System.Drawing.Point(392, 192)
        Me.txtPersons.Name = "txtPersons"
        Me.txtPersons.ReadOnly = True
        Me.txtPersons.Size = New System.Drawing.Size(135, 20)
        Me.txtPersons.TabIndex = 33
        Me.txtPersons.Text = ""
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(264, 192)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 23)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "Persons per Household"
        '
        'txtDayLightSaving
        '
        Me.txtDayLightSaving.Location = New System.Drawing.Point(392, 168)
        Me.txtDayLightSaving.Name = "txtDayLightSaving"
        Me.txtDayLightSaving.ReadOnly = True
        Me.txtDayLightSaving.Size = New System.Drawing.Size(135, 20)
        Me.txtDayLightSaving.TabIndex = 31
        Me.txtDayLightSaving.Text = ""
        '
        'txtAverage
        '
        Me.txtAverage.Location = New System.Drawing.Point(392, 120)
        Me.txtAverage.Name = "txtAverage"
        Me.txtAverage.ReadOnly = True
        Me.txtAverage.Size = New System.Drawing.Size(135, 20)
        Me.txtAverage.TabIndex = 27
        Me.txtAverage.Text = ""
        '
        'txtLatitude
        '
        Me.txtLatitude.Location = New System.Drawing.Point(392, 96)
        Me.txtLatitude.Name = "txtLatitude"
        Me.txtLatitude.ReadOnly = True
        Me.txtLatitude.Size = New System.Drawing.Size(135, 20)
        Me.txtLatitude.TabIndex = 25
        Me.txtLatitude.Text = ""
        '
        'txtLongitude
        '
        Me.txtLongitude.Location = New System.Drawing.Point(392, 72)
        Me.txtLongitude.Name = "txtLongitude"
        Me.txtLongitude.ReadOnly = True
        Me.txtLongitude.Size = New System.Drawing.Size(135, 20)
        Me.txtLongitude.TabIndex = 23
        Me.txtLongitude.Text = ""
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(104, 264)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ReadOnly = True
        Me.txtMessage.Size = New System.Drawing.Size(135, 20)
        Me.txtMessage.TabIndex = 29
        Me.txtMessage.Text = ""
        '
        'txtCreditsAvailable
        '
        Me.txtCreditsAvailable.Location = New System.Drawing.Point(392, 24)
        Me.txtCreditsAvailable.Name = "txtCreditsAvailable"
        Me.txtCreditsAvailable.ReadOnly = True
        Me.txtCreditsAvailable.Size = New System.Drawing.Size(135, 20)
        Me.txtCreditsAvailable.TabIndex = 19
        Me.txtCreditsAvailable.Text = ""
        '
        'txtStateFIPS
        '
        Me.txtStateFIPS.Location = New System.Drawing.Point(104, 192)
        Me.txtStateFIPS.Name = "txtStateFIPS"
        Me.txtStateFIPS.ReadOnly = True
        Me.txtStateFIPS.Size = New System.Drawing.Size(135, 20)
        Me.txtStateFIPS.TabIndex = 15
        Me.txtStateFIPS.Text = ""
        '
        'txtCountyFIPS
        '
        Me.txtCountyFIPS.Location = New System.Drawing.Point(104, 168)
        Me.txtCountyFIPS.Name = "txtCountyFIPS"
        Me.txtCountyFIPS.ReadOnly = True
        Me.txtCountyFIPS.Size = New System.Drawing.Size(135, 20)
        Me.txtCountyFIPS.TabIndex = 13
        Me.txtCountyFIPS.Text = ""
        '
        'txtCityName
        '
        Me.txtCityName.Location = New System.Drawing.Point(104, 144)
        Me.txtCityName.Name = "txtCityName"
        Me.txtCityName.ReadOnly = True
        Me.txtCityName.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtCityName.Size = New System.Drawing.Size(135, 20)
        Me.txtCityName.TabIndex = 11
        Me.txtCityName.Text = ""
        '
        'txtAreaCode
        '
        Me.txtAreaCode.Location = New System.Drawing.Point(104, 96)
        Me.txtAreaCode.Name = "txtAreaCode"
        Me.txtAreaCode.ReadOnly = True
        Me.txtAreaCode.Size = New System.Drawing.Size(135, 20)
        Me.txtAreaCode.TabIndex = 7
        Me.txtAreaCode.Text = ""
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(104, 72)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.ReadOnly = True
        Me.txtCity.Size = New System.Drawing.Size(135, 20)
        Me.txtCity.TabIndex = 5
        Me.txtCity.Text = ""
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(104, 48)
        Me.txtState.Name = "txtState"
        Me.txtState.ReadOnly = True
        Me.txtState.Size = New System.Drawing.Size(135, 20)
        Me.txtState.TabIndex = 3
        Me.txtState.Text = ""
        '
        'txtZIPCode
        '
        Me.txtZIPCode.Location = New System.Drawing.Point(104, 24)
        Me.txtZIPCode.Name = "txtZIPCode"
        Me.txtZIPCode.ReadOnly = True
        Me.txtZIPCode.Size = New System.Drawing.Size(135, 20)
        Me.txtZIPCode.TabIndex = 1
        Me.txtZIPCode.Text = ""
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(264, 168)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "Day Light Saving"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(264, 144)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 23)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "ZIP Code Population"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(264, 120)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 23)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "Average House Value"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(264, 96)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "Latitude"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(264, 72)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "Longitude"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(264, 48)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 20
        Me.Label24.Text = "Time Zone"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(264, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "Credits Available"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(16, 192)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "State FIPS"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(16, 168)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "County FIPS"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(16, 144)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 10
        Me.Label29.Text = "City Alias Name"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(16, 120)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "City Alias ABBR"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(16, 96)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "Area Code"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(16, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "City"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(16, 48)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "State"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(16, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "ZIP Code"
        '
        'txtTimeZone
        '
        Me.txtTimeZone.Location = New System.Drawing.Point(392, 48)
        Me.txtTimeZone.Name = "txtTimeZone"
        Me.txtTimeZone.ReadOnly = True
        Me.txtTimeZone.Size = New System.Drawing.Size(135, 20)
        Me.txtTimeZone.TabIndex = 21
        Me.txtTimeZone.Text = ""
        '
        'frmZIPCodeWorldUS
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(826, 468)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmZIPCodeWorldUS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZIPCodeWorld United States ZIP Code Web Service - http://www.symeza.com"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
