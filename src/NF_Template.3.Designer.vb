Partial Class NF_Template
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbTFolderName = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbTName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbTRate = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbTDesig = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbTSSN = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cbTActive = New System.Windows.Forms.CheckBox()
        Me.cbTTAR = New System.Windows.Forms.CheckBox()
        Me.cbTInactive = New System.Windows.Forms.CheckBox()
        Me.cbTATADSW = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbTUIC = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tbTShipStation = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.coTPromotionStatus = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dteTDateReported = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbTPeriodic = New System.Windows.Forms.CheckBox()
        Me.cbTDetInd = New System.Windows.Forms.CheckBox()
        Me.cbTFrocking = New System.Windows.Forms.CheckBox()
        Me.cbTSpecial = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dteTFromDate = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.dteTToDate = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cbTNOB = New System.Windows.Forms.CheckBox()
        Me.cbTRegular = New System.Windows.Forms.CheckBox()
        Me.cbTConcurrent = New System.Windows.Forms.CheckBox()
        Me.cbTOpsCdr = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tbTPhysicalReadiness = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.coTBilletSubcat = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tbTReportingSenior = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tbTRSGrade = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tbTRSDesig = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tbTRSTitle = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tbTRSUIC = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tbTRSSSN = New System.Windows.Forms.MaskedTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.tbTAchievements = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.tbTPrimaryDuty = New System.Windows.Forms.TextBox()
        Me.tbTDuties = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.coTDateCounseled = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tbTCounseler = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.cbTPROFNOB = New System.Windows.Forms.CheckBox()
        Me.cbTPROF1 = New System.Windows.Forms.CheckBox()
        Me.cbTPROF2 = New System.Windows.Forms.CheckBox()
        Me.cbTPROF3 = New System.Windows.Forms.CheckBox()
        Me.cbTPROF4 = New System.Windows.Forms.CheckBox()
        Me.cbTPROF5 = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.cbTQUALNOB = New System.Windows.Forms.CheckBox()
        Me.cbTQUAL1 = New System.Windows.Forms.CheckBox()
        Me.cbTQual2 = New System.Windows.Forms.CheckBox()
        Me.cbTQual3 = New System.Windows.Forms.CheckBox()
        Me.cbTQual4 = New System.Windows.Forms.CheckBox()
        Me.cbTQual5 = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.cbTEONOB = New System.Windows.Forms.CheckBox()
        Me.cbTEO1 = New System.Windows.Forms.CheckBox()
        Me.cbTEO2 = New System.Windows.Forms.CheckBox()
        Me.cbTEO3 = New System.Windows.Forms.CheckBox()
        Me.cbTEO4 = New System.Windows.Forms.CheckBox()
        Me.cbTEO5 = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.cbTMILNOB = New System.Windows.Forms.CheckBox()
        Me.cbTMIL1 = New System.Windows.Forms.CheckBox()
        Me.cbTMIL2 = New System.Windows.Forms.CheckBox()
        Me.cbTMIL3 = New System.Windows.Forms.CheckBox()
        Me.cbTMIL4 = New System.Windows.Forms.CheckBox()
        Me.cbTMIL5 = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.cbTPANOB = New System.Windows.Forms.CheckBox()
        Me.cbTPA1 = New System.Windows.Forms.CheckBox()
        Me.cbTPA2 = New System.Windows.Forms.CheckBox()
        Me.cbTPA3 = New System.Windows.Forms.CheckBox()
        Me.cbTPA4 = New System.Windows.Forms.CheckBox()
        Me.cbTPA5 = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cbTTeamNOB = New System.Windows.Forms.CheckBox()
        Me.cbTTeam1 = New System.Windows.Forms.CheckBox()
        Me.cbTTeam2 = New System.Windows.Forms.CheckBox()
        Me.cbTTeam3 = New System.Windows.Forms.CheckBox()
        Me.cbTTeam4 = New System.Windows.Forms.CheckBox()
        Me.cbTTeam5 = New System.Windows.Forms.CheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.cbTLeadNOB = New System.Windows.Forms.CheckBox()
        Me.cbTLead1 = New System.Windows.Forms.CheckBox()
        Me.cbTLead2 = New System.Windows.Forms.CheckBox()
        Me.cbTLead3 = New System.Windows.Forms.CheckBox()
        Me.cbTLead4 = New System.Windows.Forms.CheckBox()
        Me.cbTLead5 = New System.Windows.Forms.CheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.cbTMISNOB = New System.Windows.Forms.CheckBox()
        Me.cbTMIS1 = New System.Windows.Forms.CheckBox()
        Me.cbTMIS2 = New System.Windows.Forms.CheckBox()
        Me.cbTMIS3 = New System.Windows.Forms.CheckBox()
        Me.cbTMIS4 = New System.Windows.Forms.CheckBox()
        Me.cbTMIS5 = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.cbTTACNOB = New System.Windows.Forms.CheckBox()
        Me.cbTTAC1 = New System.Windows.Forms.CheckBox()
        Me.cbTTAC2 = New System.Windows.Forms.CheckBox()
        Me.cbTTAC3 = New System.Windows.Forms.CheckBox()
        Me.cbTTAC4 = New System.Windows.Forms.CheckBox()
        Me.cbTTAC5 = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.tbTRecommendA = New System.Windows.Forms.TextBox()
        Me.tbTRecommendB = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.tbTRater = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.coTCommentsPitch = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.tbTComments = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.tbTQualifications = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.cbTPromRecNOB = New System.Windows.Forms.CheckBox()
        Me.cbTPromRecSP = New System.Windows.Forms.CheckBox()
        Me.cbTPromRecProg = New System.Windows.Forms.CheckBox()
        Me.cbTPromRecProm = New System.Windows.Forms.CheckBox()
        Me.cbTPromRecMP = New System.Windows.Forms.CheckBox()
        Me.cbTPromRecEP = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.tbTSummarySP = New System.Windows.Forms.TextBox()
        Me.tbTSummaryProg = New System.Windows.Forms.TextBox()
        Me.tbTSummaryProm = New System.Windows.Forms.TextBox()
        Me.tbTSummaryMP = New System.Windows.Forms.TextBox()
        Me.tbTSummaryEP = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.cbTRetentionNo = New System.Windows.Forms.CheckBox()
        Me.cbTRetentionYes = New System.Windows.Forms.CheckBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.tbTRSAddress = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.tbTSeniorRater = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.cbTStatementYes = New System.Windows.Forms.CheckBox()
        Me.cbTStatementNo = New System.Windows.Forms.CheckBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.tbTRSInfo = New System.Windows.Forms.TextBox()
        Me.cbTAutoSummary = New System.Windows.Forms.CheckBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Folder Name:"
        '
        'tbTFolderName
        '
        Me.tbTFolderName.Location = New System.Drawing.Point(100, 10)
        Me.tbTFolderName.Name = "tbTFolderName"
        Me.tbTFolderName.Size = New System.Drawing.Size(300, 20)
        Me.tbTFolderName.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(8, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(944, 614)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.coTBilletSubcat)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.tbTPhysicalReadiness)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.dteTToDate)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.dteTFromDate)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.dteTDateReported)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.coTPromotionStatus)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.tbTShipStation)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.tbTUIC)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.tbTSSN)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.tbTDesig)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.tbTRate)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.tbTName)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(936, 588)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Blocks 1-21"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.tbTCounseler)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.coTDateCounseled)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.tbTDuties)
        Me.TabPage2.Controls.Add(Me.tbTPrimaryDuty)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.tbTAchievements)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(936, 588)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Blocks 22-31"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.cbTTAC5)
        Me.TabPage3.Controls.Add(Me.cbTTAC4)
        Me.TabPage3.Controls.Add(Me.cbTTAC3)
        Me.TabPage3.Controls.Add(Me.cbTTAC2)
        Me.TabPage3.Controls.Add(Me.cbTTAC1)
        Me.TabPage3.Controls.Add(Me.cbTTACNOB)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.cbTMIS5)
        Me.TabPage3.Controls.Add(Me.cbTMIS4)
        Me.TabPage3.Controls.Add(Me.cbTMIS3)
        Me.TabPage3.Controls.Add(Me.cbTMIS2)
        Me.TabPage3.Controls.Add(Me.cbTMIS1)
        Me.TabPage3.Controls.Add(Me.cbTMISNOB)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.cbTLead5)
        Me.TabPage3.Controls.Add(Me.cbTLead4)
        Me.TabPage3.Controls.Add(Me.cbTLead3)
        Me.TabPage3.Controls.Add(Me.cbTLead2)
        Me.TabPage3.Controls.Add(Me.cbTLead1)
        Me.TabPage3.Controls.Add(Me.cbTLeadNOB)
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.Controls.Add(Me.cbTTeam5)
        Me.TabPage3.Controls.Add(Me.cbTTeam4)
        Me.TabPage3.Controls.Add(Me.cbTTeam3)
        Me.TabPage3.Controls.Add(Me.cbTTeam2)
        Me.TabPage3.Controls.Add(Me.cbTTeam1)
        Me.TabPage3.Controls.Add(Me.cbTTeamNOB)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.cbTPA5)
        Me.TabPage3.Controls.Add(Me.cbTPA4)
        Me.TabPage3.Controls.Add(Me.cbTPA3)
        Me.TabPage3.Controls.Add(Me.cbTPA2)
        Me.TabPage3.Controls.Add(Me.cbTPA1)
        Me.TabPage3.Controls.Add(Me.cbTPANOB)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.cbTMIL5)
        Me.TabPage3.Controls.Add(Me.cbTMIL4)
        Me.TabPage3.Controls.Add(Me.cbTMIL3)
        Me.TabPage3.Controls.Add(Me.cbTMIL2)
        Me.TabPage3.Controls.Add(Me.cbTMIL1)
        Me.TabPage3.Controls.Add(Me.cbTMILNOB)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.cbTEO5)
        Me.TabPage3.Controls.Add(Me.cbTEO4)
        Me.TabPage3.Controls.Add(Me.cbTEO3)
        Me.TabPage3.Controls.Add(Me.cbTEO2)
        Me.TabPage3.Controls.Add(Me.cbTEO1)
        Me.TabPage3.Controls.Add(Me.cbTEONOB)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.cbTQual5)
        Me.TabPage3.Controls.Add(Me.cbTQual4)
        Me.TabPage3.Controls.Add(Me.cbTQual3)
        Me.TabPage3.Controls.Add(Me.cbTQual2)
        Me.TabPage3.Controls.Add(Me.cbTQUAL1)
        Me.TabPage3.Controls.Add(Me.cbTQUALNOB)
        Me.TabPage3.Controls.Add(Me.Label35)
        Me.TabPage3.Controls.Add(Me.cbTPROF5)
        Me.TabPage3.Controls.Add(Me.cbTPROF4)
        Me.TabPage3.Controls.Add(Me.cbTPROF3)
        Me.TabPage3.Controls.Add(Me.cbTPROF2)
        Me.TabPage3.Controls.Add(Me.cbTPROF1)
        Me.TabPage3.Controls.Add(Me.cbTPROFNOB)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(936, 588)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Performance Traits"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.tbTQualifications)
        Me.TabPage4.Controls.Add(Me.Label48)
        Me.TabPage4.Controls.Add(Me.tbTComments)
        Me.TabPage4.Controls.Add(Me.Label47)
        Me.TabPage4.Controls.Add(Me.coTCommentsPitch)
        Me.TabPage4.Controls.Add(Me.Label46)
        Me.TabPage4.Controls.Add(Me.tbTRater)
        Me.TabPage4.Controls.Add(Me.Label45)
        Me.TabPage4.Controls.Add(Me.tbTRecommendB)
        Me.TabPage4.Controls.Add(Me.tbTRecommendA)
        Me.TabPage4.Controls.Add(Me.Label44)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(936, 588)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Recommendations / Comments"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.cbTAutoSummary)
        Me.TabPage5.Controls.Add(Me.tbTRSInfo)
        Me.TabPage5.Controls.Add(Me.Label62)
        Me.TabPage5.Controls.Add(Me.cbTStatementNo)
        Me.TabPage5.Controls.Add(Me.cbTStatementYes)
        Me.TabPage5.Controls.Add(Me.Label61)
        Me.TabPage5.Controls.Add(Me.tbTSeniorRater)
        Me.TabPage5.Controls.Add(Me.Label60)
        Me.TabPage5.Controls.Add(Me.tbTRSAddress)
        Me.TabPage5.Controls.Add(Me.Label59)
        Me.TabPage5.Controls.Add(Me.cbTRetentionYes)
        Me.TabPage5.Controls.Add(Me.cbTRetentionNo)
        Me.TabPage5.Controls.Add(Me.Label58)
        Me.TabPage5.Controls.Add(Me.tbTSummaryEP)
        Me.TabPage5.Controls.Add(Me.tbTSummaryMP)
        Me.TabPage5.Controls.Add(Me.tbTSummaryProm)
        Me.TabPage5.Controls.Add(Me.tbTSummaryProg)
        Me.TabPage5.Controls.Add(Me.tbTSummarySP)
        Me.TabPage5.Controls.Add(Me.Label57)
        Me.TabPage5.Controls.Add(Me.cbTPromRecEP)
        Me.TabPage5.Controls.Add(Me.cbTPromRecMP)
        Me.TabPage5.Controls.Add(Me.cbTPromRecProm)
        Me.TabPage5.Controls.Add(Me.cbTPromRecProg)
        Me.TabPage5.Controls.Add(Me.cbTPromRecSP)
        Me.TabPage5.Controls.Add(Me.cbTPromRecNOB)
        Me.TabPage5.Controls.Add(Me.Label56)
        Me.TabPage5.Controls.Add(Me.Label55)
        Me.TabPage5.Controls.Add(Me.Label54)
        Me.TabPage5.Controls.Add(Me.Label53)
        Me.TabPage5.Controls.Add(Me.Label52)
        Me.TabPage5.Controls.Add(Me.Label51)
        Me.TabPage5.Controls.Add(Me.Label50)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(936, 588)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Promotion / Signatures"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(780, 664)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(80, 26)
        Me.cmdSave.TabIndex = 3
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(868, 664)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 26)
        Me.cmdCancel.TabIndex = 4
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(196, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "1. Name (Last, First MI Suffix)"
        '
        'tbTName
        '
        Me.tbTName.Location = New System.Drawing.Point(8, 26)
        Me.tbTName.Name = "tbTName"
        Me.tbTName.Size = New System.Drawing.Size(360, 20)
        Me.tbTName.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(380, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "2. Rate"
        '
        'tbTRate
        '
        Me.tbTRate.Location = New System.Drawing.Point(380, 26)
        Me.tbTRate.Name = "tbTRate"
        Me.tbTRate.Size = New System.Drawing.Size(90, 20)
        Me.tbTRate.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(480, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "3. Desig"
        '
        'tbTDesig
        '
        Me.tbTDesig.Location = New System.Drawing.Point(480, 26)
        Me.tbTDesig.Name = "tbTDesig"
        Me.tbTDesig.Size = New System.Drawing.Size(90, 20)
        Me.tbTDesig.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(580, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "4. SSN"
        '
        'tbTSSN
        '
        Me.tbTSSN.Location = New System.Drawing.Point(580, 26)
        Me.tbTSSN.Mask = "000-00-0000"
        Me.tbTSSN.Name = "tbTSSN"
        Me.tbTSSN.Size = New System.Drawing.Size(100, 20)
        Me.tbTSSN.TabIndex = 7
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cbTATADSW)
        Me.GroupBox3.Controls.Add(Me.cbTInactive)
        Me.GroupBox3.Controls.Add(Me.cbTTAR)
        Me.GroupBox3.Controls.Add(Me.cbTActive)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 58)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(440, 50)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "5. Duty Status"
        '
        'cbTActive
        '
        Me.cbTActive.AutoSize = True
        Me.cbTActive.Location = New System.Drawing.Point(12, 20)
        Me.cbTActive.Name = "cbTActive"
        Me.cbTActive.Size = New System.Drawing.Size(40, 17)
        Me.cbTActive.TabIndex = 0
        Me.cbTActive.Text = "ACT"
        Me.cbTActive.UseVisualStyleBackColor = True
        '
        'cbTTAR
        '
        Me.cbTTAR.AutoSize = True
        Me.cbTTAR.Location = New System.Drawing.Point(100, 20)
        Me.cbTTAR.Name = "cbTTAR"
        Me.cbTTAR.Size = New System.Drawing.Size(40, 17)
        Me.cbTTAR.TabIndex = 1
        Me.cbTTAR.Text = "FTS"
        Me.cbTTAR.UseVisualStyleBackColor = True
        '
        'cbTInactive
        '
        Me.cbTInactive.AutoSize = True
        Me.cbTInactive.Location = New System.Drawing.Point(188, 20)
        Me.cbTInactive.Name = "cbTInactive"
        Me.cbTInactive.Size = New System.Drawing.Size(53, 17)
        Me.cbTInactive.TabIndex = 2
        Me.cbTInactive.Text = "INACT"
        Me.cbTInactive.UseVisualStyleBackColor = True
        '
        'cbTATADSW
        '
        Me.cbTATADSW.AutoSize = True
        Me.cbTATADSW.Location = New System.Drawing.Point(290, 20)
        Me.cbTATADSW.Name = "cbTATADSW"
        Me.cbTATADSW.Size = New System.Drawing.Size(65, 17)
        Me.cbTATADSW.TabIndex = 3
        Me.cbTATADSW.Text = "AT/ADSW"
        Me.cbTATADSW.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(460, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "6. UIC"
        '
        'tbTUIC
        '
        Me.tbTUIC.Location = New System.Drawing.Point(460, 82)
        Me.tbTUIC.Name = "tbTUIC"
        Me.tbTUIC.Size = New System.Drawing.Size(90, 20)
        Me.tbTUIC.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(560, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "7. Ship/Station"
        '
        'tbTShipStation
        '
        Me.tbTShipStation.Location = New System.Drawing.Point(560, 82)
        Me.tbTShipStation.Name = "tbTShipStation"
        Me.tbTShipStation.Size = New System.Drawing.Size(200, 20)
        Me.tbTShipStation.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(121, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "8. Promotion Status"
        '
        'coTPromotionStatus
        '
        Me.coTPromotionStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.coTPromotionStatus.FormattingEnabled = True
        Me.coTPromotionStatus.Location = New System.Drawing.Point(8, 138)
        Me.coTPromotionStatus.Name = "coTPromotionStatus"
        Me.coTPromotionStatus.Size = New System.Drawing.Size(140, 21)
        Me.coTPromotionStatus.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(170, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "9. Date Reported"
        '
        'dteTDateReported
        '
        Me.dteTDateReported.CustomFormat = " "
        Me.dteTDateReported.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dteTDateReported.Location = New System.Drawing.Point(170, 138)
        Me.dteTDateReported.Name = "dteTDateReported"
        Me.dteTDateReported.Size = New System.Drawing.Size(120, 20)
        Me.dteTDateReported.TabIndex = 16
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbTSpecial)
        Me.GroupBox1.Controls.Add(Me.cbTFrocking)
        Me.GroupBox1.Controls.Add(Me.cbTDetInd)
        Me.GroupBox1.Controls.Add(Me.cbTPeriodic)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 172)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(752, 50)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Occasion for Report"
        '
        'cbTPeriodic
        '
        Me.cbTPeriodic.AutoSize = True
        Me.cbTPeriodic.Location = New System.Drawing.Point(12, 20)
        Me.cbTPeriodic.Name = "cbTPeriodic"
        Me.cbTPeriodic.Size = New System.Drawing.Size(96, 17)
        Me.cbTPeriodic.TabIndex = 0
        Me.cbTPeriodic.Text = "10. Periodic"
        Me.cbTPeriodic.UseVisualStyleBackColor = True
        '
        'cbTDetInd
        '
        Me.cbTDetInd.AutoSize = True
        Me.cbTDetInd.Location = New System.Drawing.Point(140, 20)
        Me.cbTDetInd.Name = "cbTDetInd"
        Me.cbTDetInd.Size = New System.Drawing.Size(195, 17)
        Me.cbTDetInd.TabIndex = 1
        Me.cbTDetInd.Text = "11. Detachment of Individual"
        Me.cbTDetInd.UseVisualStyleBackColor = True
        '
        'cbTFrocking
        '
        Me.cbTFrocking.AutoSize = True
        Me.cbTFrocking.Location = New System.Drawing.Point(360, 20)
        Me.cbTFrocking.Name = "cbTFrocking"
        Me.cbTFrocking.Size = New System.Drawing.Size(158, 17)
        Me.cbTFrocking.TabIndex = 2
        Me.cbTFrocking.Text = "12. Promotion/Frocking"
        Me.cbTFrocking.UseVisualStyleBackColor = True
        '
        'cbTSpecial
        '
        Me.cbTSpecial.AutoSize = True
        Me.cbTSpecial.Location = New System.Drawing.Point(560, 20)
        Me.cbTSpecial.Name = "cbTSpecial"
        Me.cbTSpecial.Size = New System.Drawing.Size(90, 17)
        Me.cbTSpecial.TabIndex = 3
        Me.cbTSpecial.Text = "13. Special"
        Me.cbTSpecial.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 238)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(109, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Period of Report:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(130, 238)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "14. From:"
        '
        'dteTFromDate
        '
        Me.dteTFromDate.CustomFormat = " "
        Me.dteTFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dteTFromDate.Location = New System.Drawing.Point(200, 234)
        Me.dteTFromDate.Name = "dteTFromDate"
        Me.dteTFromDate.Size = New System.Drawing.Size(120, 20)
        Me.dteTFromDate.TabIndex = 20
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(340, 238)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "15. To:"
        '
        'dteTToDate
        '
        Me.dteTToDate.CustomFormat = " "
        Me.dteTToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dteTToDate.Location = New System.Drawing.Point(400, 234)
        Me.dteTToDate.Name = "dteTToDate"
        Me.dteTToDate.Size = New System.Drawing.Size(120, 20)
        Me.dteTToDate.TabIndex = 22
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cbTOpsCdr)
        Me.GroupBox2.Controls.Add(Me.cbTConcurrent)
        Me.GroupBox2.Controls.Add(Me.cbTRegular)
        Me.GroupBox2.Controls.Add(Me.cbTNOB)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 268)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(752, 50)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Type of Report"
        '
        'cbTNOB
        '
        Me.cbTNOB.AutoSize = True
        Me.cbTNOB.Location = New System.Drawing.Point(12, 20)
        Me.cbTNOB.Name = "cbTNOB"
        Me.cbTNOB.Size = New System.Drawing.Size(121, 17)
        Me.cbTNOB.TabIndex = 0
        Me.cbTNOB.Text = "16. Not Observed"
        Me.cbTNOB.UseVisualStyleBackColor = True
        '
        'cbTRegular
        '
        Me.cbTRegular.AutoSize = True
        Me.cbTRegular.Location = New System.Drawing.Point(180, 20)
        Me.cbTRegular.Name = "cbTRegular"
        Me.cbTRegular.Size = New System.Drawing.Size(90, 17)
        Me.cbTRegular.TabIndex = 1
        Me.cbTRegular.Text = "17. Regular"
        Me.cbTRegular.UseVisualStyleBackColor = True
        '
        'cbTConcurrent
        '
        Me.cbTConcurrent.AutoSize = True
        Me.cbTConcurrent.Location = New System.Drawing.Point(330, 20)
        Me.cbTConcurrent.Name = "cbTConcurrent"
        Me.cbTConcurrent.Size = New System.Drawing.Size(108, 17)
        Me.cbTConcurrent.TabIndex = 2
        Me.cbTConcurrent.Text = "18. Concurrent"
        Me.cbTConcurrent.UseVisualStyleBackColor = True
        '
        'cbTOpsCdr
        '
        Me.cbTOpsCdr.AutoSize = True
        Me.cbTOpsCdr.Location = New System.Drawing.Point(500, 20)
        Me.cbTOpsCdr.Name = "cbTOpsCdr"
        Me.cbTOpsCdr.Size = New System.Drawing.Size(90, 17)
        Me.cbTOpsCdr.TabIndex = 3
        Me.cbTOpsCdr.Text = "19. Ops Cdr"
        Me.cbTOpsCdr.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 330)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(140, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "20. Physical Readiness"
        '
        'tbTPhysicalReadiness
        '
        Me.tbTPhysicalReadiness.Location = New System.Drawing.Point(8, 348)
        Me.tbTPhysicalReadiness.Name = "tbTPhysicalReadiness"
        Me.tbTPhysicalReadiness.Size = New System.Drawing.Size(140, 20)
        Me.tbTPhysicalReadiness.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(170, 330)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(196, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "21. Billet Subcategory (if any)"
        '
        'coTBilletSubcat
        '
        Me.coTBilletSubcat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.coTBilletSubcat.FormattingEnabled = True
        Me.coTBilletSubcat.Location = New System.Drawing.Point(170, 348)
        Me.coTBilletSubcat.Name = "coTBilletSubcat"
        Me.coTBilletSubcat.Size = New System.Drawing.Size(160, 21)
        Me.coTBilletSubcat.TabIndex = 27
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.tbTRSSSN)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.tbTRSUIC)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.tbTRSTitle)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.tbTRSDesig)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.tbTRSGrade)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.tbTReportingSenior)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(920, 72)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Reporting Senior"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(214, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "22. Reporting Senior (Last, FI MI)"
        '
        'tbTReportingSenior
        '
        Me.tbTReportingSenior.Location = New System.Drawing.Point(10, 38)
        Me.tbTReportingSenior.Name = "tbTReportingSenior"
        Me.tbTReportingSenior.Size = New System.Drawing.Size(280, 20)
        Me.tbTReportingSenior.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(300, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "23. Grade"
        '
        'tbTRSGrade
        '
        Me.tbTRSGrade.Location = New System.Drawing.Point(300, 38)
        Me.tbTRSGrade.Name = "tbTRSGrade"
        Me.tbTRSGrade.Size = New System.Drawing.Size(80, 20)
        Me.tbTRSGrade.TabIndex = 3
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(390, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(59, 13)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "24. Desig"
        '
        'tbTRSDesig
        '
        Me.tbTRSDesig.Location = New System.Drawing.Point(390, 38)
        Me.tbTRSDesig.Name = "tbTRSDesig"
        Me.tbTRSDesig.Size = New System.Drawing.Size(80, 20)
        Me.tbTRSDesig.TabIndex = 5
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(480, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(59, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "25. Title"
        '
        'tbTRSTitle
        '
        Me.tbTRSTitle.Location = New System.Drawing.Point(480, 38)
        Me.tbTRSTitle.Name = "tbTRSTitle"
        Me.tbTRSTitle.Size = New System.Drawing.Size(150, 20)
        Me.tbTRSTitle.TabIndex = 7
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(640, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 13)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "26. UIC"
        '
        'tbTRSUIC
        '
        Me.tbTRSUIC.Location = New System.Drawing.Point(640, 38)
        Me.tbTRSUIC.Name = "tbTRSUIC"
        Me.tbTRSUIC.Size = New System.Drawing.Size(90, 20)
        Me.tbTRSUIC.TabIndex = 9
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(740, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 13)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "27. SSN"
        '
        'tbTRSSSN
        '
        Me.tbTRSSSN.Location = New System.Drawing.Point(740, 38)
        Me.tbTRSSSN.Mask = "000-00-0000"
        Me.tbTRSSSN.Name = "tbTRSSSN"
        Me.tbTRSSSN.Size = New System.Drawing.Size(100, 20)
        Me.tbTRSSSN.TabIndex = 11
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(8, 90)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(301, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "28. Command employment and command achievements."
        '
        'tbTAchievements
        '
        Me.tbTAchievements.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTAchievements.Location = New System.Drawing.Point(8, 108)
        Me.tbTAchievements.MaxLength = 500
        Me.tbTAchievements.Multiline = True
        Me.tbTAchievements.Name = "tbTAchievements"
        Me.tbTAchievements.Size = New System.Drawing.Size(910, 87)
        Me.tbTAchievements.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(8, 204)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(276, 13)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "29. Primary/Collateral/Watchstanding duties."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(8, 228)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(165, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "Primary duty abbreviation:"
        '
        'tbTPrimaryDuty
        '
        Me.tbTPrimaryDuty.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTPrimaryDuty.Location = New System.Drawing.Point(170, 224)
        Me.tbTPrimaryDuty.MaxLength = 14
        Me.tbTPrimaryDuty.Name = "tbTPrimaryDuty"
        Me.tbTPrimaryDuty.Size = New System.Drawing.Size(172, 24)
        Me.tbTPrimaryDuty.TabIndex = 5
        '
        'tbTDuties
        '
        Me.tbTDuties.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTDuties.Location = New System.Drawing.Point(8, 254)
        Me.tbTDuties.MaxLength = 500
        Me.tbTDuties.Multiline = True
        Me.tbTDuties.Name = "tbTDuties"
        Me.tbTDuties.Size = New System.Drawing.Size(910, 87)
        Me.tbTDuties.TabIndex = 6
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 352)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(115, 13)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "30. Date Counseled"
        '
        'coTDateCounseled
        '
        Me.coTDateCounseled.FormattingEnabled = True
        Me.coTDateCounseled.Location = New System.Drawing.Point(8, 370)
        Me.coTDateCounseled.Name = "coTDateCounseled"
        Me.coTDateCounseled.Size = New System.Drawing.Size(130, 21)
        Me.coTDateCounseled.TabIndex = 8
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(160, 352)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(84, 13)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "31. Counselor"
        '
        'tbTCounseler
        '
        Me.tbTCounseler.Location = New System.Drawing.Point(160, 370)
        Me.tbTCounseler.Name = "tbTCounseler"
        Me.tbTCounseler.Size = New System.Drawing.Size(280, 20)
        Me.tbTCounseler.TabIndex = 10
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(115, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "PERFORMANCE TRAITS"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(420, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(22, 13)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "NOB"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(480, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(22, 13)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "1.0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(540, 8)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(22, 13)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "2.0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(600, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(22, 13)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "3.0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(660, 8)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(22, 13)
        Me.Label31.TabIndex = 5
        Me.Label31.Text = "4.0"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(720, 8)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(22, 13)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "5.0"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(8, 37)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(202, 13)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "PROFESSIONAL KNOWLEDGE/EXPERTISE"
        '
        'cbTPROFNOB
        '
        Me.cbTPROFNOB.AutoSize = True
        Me.cbTPROFNOB.Location = New System.Drawing.Point(426, 36)
        Me.cbTPROFNOB.Name = "cbTPROFNOB"
        Me.cbTPROFNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbTPROFNOB.TabIndex = 8
        Me.cbTPROFNOB.UseVisualStyleBackColor = True
        '
        'cbTPROF1
        '
        Me.cbTPROF1.AutoSize = True
        Me.cbTPROF1.Location = New System.Drawing.Point(486, 36)
        Me.cbTPROF1.Name = "cbTPROF1"
        Me.cbTPROF1.Size = New System.Drawing.Size(15, 14)
        Me.cbTPROF1.TabIndex = 9
        Me.cbTPROF1.UseVisualStyleBackColor = True
        '
        'cbTPROF2
        '
        Me.cbTPROF2.AutoSize = True
        Me.cbTPROF2.Location = New System.Drawing.Point(546, 36)
        Me.cbTPROF2.Name = "cbTPROF2"
        Me.cbTPROF2.Size = New System.Drawing.Size(15, 14)
        Me.cbTPROF2.TabIndex = 10
        Me.cbTPROF2.UseVisualStyleBackColor = True
        '
        'cbTPROF3
        '
        Me.cbTPROF3.AutoSize = True
        Me.cbTPROF3.Location = New System.Drawing.Point(606, 36)
        Me.cbTPROF3.Name = "cbTPROF3"
        Me.cbTPROF3.Size = New System.Drawing.Size(15, 14)
        Me.cbTPROF3.TabIndex = 11
        Me.cbTPROF3.UseVisualStyleBackColor = True
        '
        'cbTPROF4
        '
        Me.cbTPROF4.AutoSize = True
        Me.cbTPROF4.Location = New System.Drawing.Point(666, 36)
        Me.cbTPROF4.Name = "cbTPROF4"
        Me.cbTPROF4.Size = New System.Drawing.Size(15, 14)
        Me.cbTPROF4.TabIndex = 12
        Me.cbTPROF4.UseVisualStyleBackColor = True
        '
        'cbTPROF5
        '
        Me.cbTPROF5.AutoSize = True
        Me.cbTPROF5.Location = New System.Drawing.Point(726, 36)
        Me.cbTPROF5.Name = "cbTPROF5"
        Me.cbTPROF5.Size = New System.Drawing.Size(15, 14)
        Me.cbTPROF5.TabIndex = 13
        Me.cbTPROF5.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(8, 67)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(97, 13)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "QUALITY OF WORK"
        '
        'cbTQUALNOB
        '
        Me.cbTQUALNOB.AutoSize = True
        Me.cbTQUALNOB.Location = New System.Drawing.Point(426, 66)
        Me.cbTQUALNOB.Name = "cbTQUALNOB"
        Me.cbTQUALNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbTQUALNOB.TabIndex = 15
        Me.cbTQUALNOB.UseVisualStyleBackColor = True
        '
        'cbTQUAL1
        '
        Me.cbTQUAL1.AutoSize = True
        Me.cbTQUAL1.Location = New System.Drawing.Point(486, 66)
        Me.cbTQUAL1.Name = "cbTQUAL1"
        Me.cbTQUAL1.Size = New System.Drawing.Size(15, 14)
        Me.cbTQUAL1.TabIndex = 16
        Me.cbTQUAL1.UseVisualStyleBackColor = True
        '
        'cbTQual2
        '
        Me.cbTQual2.AutoSize = True
        Me.cbTQual2.Location = New System.Drawing.Point(546, 66)
        Me.cbTQual2.Name = "cbTQual2"
        Me.cbTQual2.Size = New System.Drawing.Size(15, 14)
        Me.cbTQual2.TabIndex = 17
        Me.cbTQual2.UseVisualStyleBackColor = True
        '
        'cbTQual3
        '
        Me.cbTQual3.AutoSize = True
        Me.cbTQual3.Location = New System.Drawing.Point(606, 66)
        Me.cbTQual3.Name = "cbTQual3"
        Me.cbTQual3.Size = New System.Drawing.Size(15, 14)
        Me.cbTQual3.TabIndex = 18
        Me.cbTQual3.UseVisualStyleBackColor = True
        '
        'cbTQual4
        '
        Me.cbTQual4.AutoSize = True
        Me.cbTQual4.Location = New System.Drawing.Point(666, 66)
        Me.cbTQual4.Name = "cbTQual4"
        Me.cbTQual4.Size = New System.Drawing.Size(15, 14)
        Me.cbTQual4.TabIndex = 19
        Me.cbTQual4.UseVisualStyleBackColor = True
        '
        'cbTQual5
        '
        Me.cbTQual5.AutoSize = True
        Me.cbTQual5.Location = New System.Drawing.Point(726, 66)
        Me.cbTQual5.Name = "cbTQual5"
        Me.cbTQual5.Size = New System.Drawing.Size(15, 14)
        Me.cbTQual5.TabIndex = 20
        Me.cbTQual5.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(8, 97)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(320, 13)
        Me.Label37.TabIndex = 21
        Me.Label37.Text = "COMMAND OR ORGANIZATIONAL CLIMATE/EQUAL OPPORTUNITY"
        '
        'cbTEONOB
        '
        Me.cbTEONOB.AutoSize = True
        Me.cbTEONOB.Location = New System.Drawing.Point(426, 96)
        Me.cbTEONOB.Name = "cbTEONOB"
        Me.cbTEONOB.Size = New System.Drawing.Size(15, 14)
        Me.cbTEONOB.TabIndex = 22
        Me.cbTEONOB.UseVisualStyleBackColor = True
        '
        'cbTEO1
        '
        Me.cbTEO1.AutoSize = True
        Me.cbTEO1.Location = New System.Drawing.Point(486, 96)
        Me.cbTEO1.Name = "cbTEO1"
        Me.cbTEO1.Size = New System.Drawing.Size(15, 14)
        Me.cbTEO1.TabIndex = 23
        Me.cbTEO1.UseVisualStyleBackColor = True
        '
        'cbTEO2
        '
        Me.cbTEO2.AutoSize = True
        Me.cbTEO2.Location = New System.Drawing.Point(546, 96)
        Me.cbTEO2.Name = "cbTEO2"
        Me.cbTEO2.Size = New System.Drawing.Size(15, 14)
        Me.cbTEO2.TabIndex = 24
        Me.cbTEO2.UseVisualStyleBackColor = True
        '
        'cbTEO3
        '
        Me.cbTEO3.AutoSize = True
        Me.cbTEO3.Location = New System.Drawing.Point(606, 96)
        Me.cbTEO3.Name = "cbTEO3"
        Me.cbTEO3.Size = New System.Drawing.Size(15, 14)
        Me.cbTEO3.TabIndex = 25
        Me.cbTEO3.UseVisualStyleBackColor = True
        '
        'cbTEO4
        '
        Me.cbTEO4.AutoSize = True
        Me.cbTEO4.Location = New System.Drawing.Point(666, 96)
        Me.cbTEO4.Name = "cbTEO4"
        Me.cbTEO4.Size = New System.Drawing.Size(15, 14)
        Me.cbTEO4.TabIndex = 26
        Me.cbTEO4.UseVisualStyleBackColor = True
        '
        'cbTEO5
        '
        Me.cbTEO5.AutoSize = True
        Me.cbTEO5.Location = New System.Drawing.Point(726, 96)
        Me.cbTEO5.Name = "cbTEO5"
        Me.cbTEO5.Size = New System.Drawing.Size(15, 14)
        Me.cbTEO5.TabIndex = 27
        Me.cbTEO5.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(8, 127)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(165, 13)
        Me.Label38.TabIndex = 28
        Me.Label38.Text = "MILITARY BEARING/CHARACTER"
        '
        'cbTMILNOB
        '
        Me.cbTMILNOB.AutoSize = True
        Me.cbTMILNOB.Location = New System.Drawing.Point(426, 126)
        Me.cbTMILNOB.Name = "cbTMILNOB"
        Me.cbTMILNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbTMILNOB.TabIndex = 29
        Me.cbTMILNOB.UseVisualStyleBackColor = True
        '
        'cbTMIL1
        '
        Me.cbTMIL1.AutoSize = True
        Me.cbTMIL1.Location = New System.Drawing.Point(486, 126)
        Me.cbTMIL1.Name = "cbTMIL1"
        Me.cbTMIL1.Size = New System.Drawing.Size(15, 14)
        Me.cbTMIL1.TabIndex = 30
        Me.cbTMIL1.UseVisualStyleBackColor = True
        '
        'cbTMIL2
        '
        Me.cbTMIL2.AutoSize = True
        Me.cbTMIL2.Location = New System.Drawing.Point(546, 126)
        Me.cbTMIL2.Name = "cbTMIL2"
        Me.cbTMIL2.Size = New System.Drawing.Size(15, 14)
        Me.cbTMIL2.TabIndex = 31
        Me.cbTMIL2.UseVisualStyleBackColor = True
        '
        'cbTMIL3
        '
        Me.cbTMIL3.AutoSize = True
        Me.cbTMIL3.Location = New System.Drawing.Point(606, 126)
        Me.cbTMIL3.Name = "cbTMIL3"
        Me.cbTMIL3.Size = New System.Drawing.Size(15, 14)
        Me.cbTMIL3.TabIndex = 32
        Me.cbTMIL3.UseVisualStyleBackColor = True
        '
        'cbTMIL4
        '
        Me.cbTMIL4.AutoSize = True
        Me.cbTMIL4.Location = New System.Drawing.Point(666, 126)
        Me.cbTMIL4.Name = "cbTMIL4"
        Me.cbTMIL4.Size = New System.Drawing.Size(15, 14)
        Me.cbTMIL4.TabIndex = 33
        Me.cbTMIL4.UseVisualStyleBackColor = True
        '
        'cbTMIL5
        '
        Me.cbTMIL5.AutoSize = True
        Me.cbTMIL5.Location = New System.Drawing.Point(726, 126)
        Me.cbTMIL5.Name = "cbTMIL5"
        Me.cbTMIL5.Size = New System.Drawing.Size(15, 14)
        Me.cbTMIL5.TabIndex = 34
        Me.cbTMIL5.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(8, 157)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(239, 13)
        Me.Label39.TabIndex = 35
        Me.Label39.Text = "PERSONAL JOB ACCOMPLISHMENT/INITIATIVE"
        '
        'cbTPANOB
        '
        Me.cbTPANOB.AutoSize = True
        Me.cbTPANOB.Location = New System.Drawing.Point(426, 156)
        Me.cbTPANOB.Name = "cbTPANOB"
        Me.cbTPANOB.Size = New System.Drawing.Size(15, 14)
        Me.cbTPANOB.TabIndex = 36
        Me.cbTPANOB.UseVisualStyleBackColor = True
        '
        'cbTPA1
        '
        Me.cbTPA1.AutoSize = True
        Me.cbTPA1.Location = New System.Drawing.Point(486, 156)
        Me.cbTPA1.Name = "cbTPA1"
        Me.cbTPA1.Size = New System.Drawing.Size(15, 14)
        Me.cbTPA1.TabIndex = 37
        Me.cbTPA1.UseVisualStyleBackColor = True
        '
        'cbTPA2
        '
        Me.cbTPA2.AutoSize = True
        Me.cbTPA2.Location = New System.Drawing.Point(546, 156)
        Me.cbTPA2.Name = "cbTPA2"
        Me.cbTPA2.Size = New System.Drawing.Size(15, 14)
        Me.cbTPA2.TabIndex = 38
        Me.cbTPA2.UseVisualStyleBackColor = True
        '
        'cbTPA3
        '
        Me.cbTPA3.AutoSize = True
        Me.cbTPA3.Location = New System.Drawing.Point(606, 156)
        Me.cbTPA3.Name = "cbTPA3"
        Me.cbTPA3.Size = New System.Drawing.Size(15, 14)
        Me.cbTPA3.TabIndex = 39
        Me.cbTPA3.UseVisualStyleBackColor = True
        '
        'cbTPA4
        '
        Me.cbTPA4.AutoSize = True
        Me.cbTPA4.Location = New System.Drawing.Point(666, 156)
        Me.cbTPA4.Name = "cbTPA4"
        Me.cbTPA4.Size = New System.Drawing.Size(15, 14)
        Me.cbTPA4.TabIndex = 40
        Me.cbTPA4.UseVisualStyleBackColor = True
        '
        'cbTPA5
        '
        Me.cbTPA5.AutoSize = True
        Me.cbTPA5.Location = New System.Drawing.Point(726, 156)
        Me.cbTPA5.Name = "cbTPA5"
        Me.cbTPA5.Size = New System.Drawing.Size(15, 14)
        Me.cbTPA5.TabIndex = 41
        Me.cbTPA5.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(8, 187)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(53, 13)
        Me.Label40.TabIndex = 42
        Me.Label40.Text = "TEAMWORK"
        '
        'cbTTeamNOB
        '
        Me.cbTTeamNOB.AutoSize = True
        Me.cbTTeamNOB.Location = New System.Drawing.Point(426, 186)
        Me.cbTTeamNOB.Name = "cbTTeamNOB"
        Me.cbTTeamNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbTTeamNOB.TabIndex = 43
        Me.cbTTeamNOB.UseVisualStyleBackColor = True
        '
        'cbTTeam1
        '
        Me.cbTTeam1.AutoSize = True
        Me.cbTTeam1.Location = New System.Drawing.Point(486, 186)
        Me.cbTTeam1.Name = "cbTTeam1"
        Me.cbTTeam1.Size = New System.Drawing.Size(15, 14)
        Me.cbTTeam1.TabIndex = 44
        Me.cbTTeam1.UseVisualStyleBackColor = True
        '
        'cbTTeam2
        '
        Me.cbTTeam2.AutoSize = True
        Me.cbTTeam2.Location = New System.Drawing.Point(546, 186)
        Me.cbTTeam2.Name = "cbTTeam2"
        Me.cbTTeam2.Size = New System.Drawing.Size(15, 14)
        Me.cbTTeam2.TabIndex = 45
        Me.cbTTeam2.UseVisualStyleBackColor = True
        '
        'cbTTeam3
        '
        Me.cbTTeam3.AutoSize = True
        Me.cbTTeam3.Location = New System.Drawing.Point(606, 186)
        Me.cbTTeam3.Name = "cbTTeam3"
        Me.cbTTeam3.Size = New System.Drawing.Size(15, 14)
        Me.cbTTeam3.TabIndex = 46
        Me.cbTTeam3.UseVisualStyleBackColor = True
        '
        'cbTTeam4
        '
        Me.cbTTeam4.AutoSize = True
        Me.cbTTeam4.Location = New System.Drawing.Point(666, 186)
        Me.cbTTeam4.Name = "cbTTeam4"
        Me.cbTTeam4.Size = New System.Drawing.Size(15, 14)
        Me.cbTTeam4.TabIndex = 47
        Me.cbTTeam4.UseVisualStyleBackColor = True
        '
        'cbTTeam5
        '
        Me.cbTTeam5.AutoSize = True
        Me.cbTTeam5.Location = New System.Drawing.Point(726, 186)
        Me.cbTTeam5.Name = "cbTTeam5"
        Me.cbTTeam5.Size = New System.Drawing.Size(15, 14)
        Me.cbTTeam5.TabIndex = 48
        Me.cbTTeam5.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(8, 217)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(66, 13)
        Me.Label41.TabIndex = 49
        Me.Label41.Text = "LEADERSHIP"
        '
        'cbTLeadNOB
        '
        Me.cbTLeadNOB.AutoSize = True
        Me.cbTLeadNOB.Location = New System.Drawing.Point(426, 216)
        Me.cbTLeadNOB.Name = "cbTLeadNOB"
        Me.cbTLeadNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbTLeadNOB.TabIndex = 50
        Me.cbTLeadNOB.UseVisualStyleBackColor = True
        '
        'cbTLead1
        '
        Me.cbTLead1.AutoSize = True
        Me.cbTLead1.Location = New System.Drawing.Point(486, 216)
        Me.cbTLead1.Name = "cbTLead1"
        Me.cbTLead1.Size = New System.Drawing.Size(15, 14)
        Me.cbTLead1.TabIndex = 51
        Me.cbTLead1.UseVisualStyleBackColor = True
        '
        'cbTLead2
        '
        Me.cbTLead2.AutoSize = True
        Me.cbTLead2.Location = New System.Drawing.Point(546, 216)
        Me.cbTLead2.Name = "cbTLead2"
        Me.cbTLead2.Size = New System.Drawing.Size(15, 14)
        Me.cbTLead2.TabIndex = 52
        Me.cbTLead2.UseVisualStyleBackColor = True
        '
        'cbTLead3
        '
        Me.cbTLead3.AutoSize = True
        Me.cbTLead3.Location = New System.Drawing.Point(606, 216)
        Me.cbTLead3.Name = "cbTLead3"
        Me.cbTLead3.Size = New System.Drawing.Size(15, 14)
        Me.cbTLead3.TabIndex = 53
        Me.cbTLead3.UseVisualStyleBackColor = True
        '
        'cbTLead4
        '
        Me.cbTLead4.AutoSize = True
        Me.cbTLead4.Location = New System.Drawing.Point(666, 216)
        Me.cbTLead4.Name = "cbTLead4"
        Me.cbTLead4.Size = New System.Drawing.Size(15, 14)
        Me.cbTLead4.TabIndex = 54
        Me.cbTLead4.UseVisualStyleBackColor = True
        '
        'cbTLead5
        '
        Me.cbTLead5.AutoSize = True
        Me.cbTLead5.Location = New System.Drawing.Point(726, 216)
        Me.cbTLead5.Name = "cbTLead5"
        Me.cbTLead5.Size = New System.Drawing.Size(15, 14)
        Me.cbTLead5.TabIndex = 55
        Me.cbTLead5.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(8, 247)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(233, 13)
        Me.Label42.TabIndex = 56
        Me.Label42.Text = "MISSION ACCOMPLISHMENT AND INITIATIVE"
        '
        'cbTMISNOB
        '
        Me.cbTMISNOB.AutoSize = True
        Me.cbTMISNOB.Location = New System.Drawing.Point(426, 246)
        Me.cbTMISNOB.Name = "cbTMISNOB"
        Me.cbTMISNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbTMISNOB.TabIndex = 57
        Me.cbTMISNOB.UseVisualStyleBackColor = True
        '
        'cbTMIS1
        '
        Me.cbTMIS1.AutoSize = True
        Me.cbTMIS1.Location = New System.Drawing.Point(486, 246)
        Me.cbTMIS1.Name = "cbTMIS1"
        Me.cbTMIS1.Size = New System.Drawing.Size(15, 14)
        Me.cbTMIS1.TabIndex = 58
        Me.cbTMIS1.UseVisualStyleBackColor = True
        '
        'cbTMIS2
        '
        Me.cbTMIS2.AutoSize = True
        Me.cbTMIS2.Location = New System.Drawing.Point(546, 246)
        Me.cbTMIS2.Name = "cbTMIS2"
        Me.cbTMIS2.Size = New System.Drawing.Size(15, 14)
        Me.cbTMIS2.TabIndex = 59
        Me.cbTMIS2.UseVisualStyleBackColor = True
        '
        'cbTMIS3
        '
        Me.cbTMIS3.AutoSize = True
        Me.cbTMIS3.Location = New System.Drawing.Point(606, 246)
        Me.cbTMIS3.Name = "cbTMIS3"
        Me.cbTMIS3.Size = New System.Drawing.Size(15, 14)
        Me.cbTMIS3.TabIndex = 60
        Me.cbTMIS3.UseVisualStyleBackColor = True
        '
        'cbTMIS4
        '
        Me.cbTMIS4.AutoSize = True
        Me.cbTMIS4.Location = New System.Drawing.Point(666, 246)
        Me.cbTMIS4.Name = "cbTMIS4"
        Me.cbTMIS4.Size = New System.Drawing.Size(15, 14)
        Me.cbTMIS4.TabIndex = 61
        Me.cbTMIS4.UseVisualStyleBackColor = True
        '
        'cbTMIS5
        '
        Me.cbTMIS5.AutoSize = True
        Me.cbTMIS5.Location = New System.Drawing.Point(726, 246)
        Me.cbTMIS5.Name = "cbTMIS5"
        Me.cbTMIS5.Size = New System.Drawing.Size(15, 14)
        Me.cbTMIS5.TabIndex = 62
        Me.cbTMIS5.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(8, 277)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(128, 13)
        Me.Label43.TabIndex = 63
        Me.Label43.Text = "TACTICAL PERFORMANCE"
        '
        'cbTTACNOB
        '
        Me.cbTTACNOB.AutoSize = True
        Me.cbTTACNOB.Location = New System.Drawing.Point(426, 276)
        Me.cbTTACNOB.Name = "cbTTACNOB"
        Me.cbTTACNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbTTACNOB.TabIndex = 64
        Me.cbTTACNOB.UseVisualStyleBackColor = True
        '
        'cbTTAC1
        '
        Me.cbTTAC1.AutoSize = True
        Me.cbTTAC1.Location = New System.Drawing.Point(486, 276)
        Me.cbTTAC1.Name = "cbTTAC1"
        Me.cbTTAC1.Size = New System.Drawing.Size(15, 14)
        Me.cbTTAC1.TabIndex = 65
        Me.cbTTAC1.UseVisualStyleBackColor = True
        '
        'cbTTAC2
        '
        Me.cbTTAC2.AutoSize = True
        Me.cbTTAC2.Location = New System.Drawing.Point(546, 276)
        Me.cbTTAC2.Name = "cbTTAC2"
        Me.cbTTAC2.Size = New System.Drawing.Size(15, 14)
        Me.cbTTAC2.TabIndex = 66
        Me.cbTTAC2.UseVisualStyleBackColor = True
        '
        'cbTTAC3
        '
        Me.cbTTAC3.AutoSize = True
        Me.cbTTAC3.Location = New System.Drawing.Point(606, 276)
        Me.cbTTAC3.Name = "cbTTAC3"
        Me.cbTTAC3.Size = New System.Drawing.Size(15, 14)
        Me.cbTTAC3.TabIndex = 67
        Me.cbTTAC3.UseVisualStyleBackColor = True
        '
        'cbTTAC4
        '
        Me.cbTTAC4.AutoSize = True
        Me.cbTTAC4.Location = New System.Drawing.Point(666, 276)
        Me.cbTTAC4.Name = "cbTTAC4"
        Me.cbTTAC4.Size = New System.Drawing.Size(15, 14)
        Me.cbTTAC4.TabIndex = 68
        Me.cbTTAC4.UseVisualStyleBackColor = True
        '
        'cbTTAC5
        '
        Me.cbTTAC5.AutoSize = True
        Me.cbTTAC5.Location = New System.Drawing.Point(726, 276)
        Me.cbTTAC5.Name = "cbTTAC5"
        Me.cbTTAC5.Size = New System.Drawing.Size(15, 14)
        Me.cbTTAC5.TabIndex = 69
        Me.cbTTAC5.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(8, 8)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(208, 13)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Recommendations (maximum of two):"
        '
        'tbTRecommendA
        '
        Me.tbTRecommendA.Location = New System.Drawing.Point(8, 26)
        Me.tbTRecommendA.Name = "tbTRecommendA"
        Me.tbTRecommendA.Size = New System.Drawing.Size(200, 20)
        Me.tbTRecommendA.TabIndex = 1
        '
        'tbTRecommendB
        '
        Me.tbTRecommendB.Location = New System.Drawing.Point(216, 26)
        Me.tbTRecommendB.Name = "tbTRecommendB"
        Me.tbTRecommendB.Size = New System.Drawing.Size(200, 20)
        Me.tbTRecommendB.TabIndex = 2
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(440, 8)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(165, 13)
        Me.Label45.TabIndex = 3
        Me.Label45.Text = "Rater (Typed Name && Rate):"
        '
        'tbTRater
        '
        Me.tbTRater.Location = New System.Drawing.Point(440, 26)
        Me.tbTRater.MaxLength = 28
        Me.tbTRater.Name = "tbTRater"
        Me.tbTRater.Size = New System.Drawing.Size(300, 20)
        Me.tbTRater.TabIndex = 4
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(8, 60)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(97, 13)
        Me.Label46.TabIndex = 5
        Me.Label46.Text = "Comments Pitch:"
        '
        'coTCommentsPitch
        '
        Me.coTCommentsPitch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.coTCommentsPitch.FormattingEnabled = True
        Me.coTCommentsPitch.Location = New System.Drawing.Point(110, 56)
        Me.coTCommentsPitch.Name = "coTCommentsPitch"
        Me.coTCommentsPitch.Size = New System.Drawing.Size(105, 21)
        Me.coTCommentsPitch.TabIndex = 6
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(8, 86)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(152, 13)
        Me.Label47.TabIndex = 7
        Me.Label47.Text = "COMMENTS ON PERFORMANCE:"
        '
        'tbTComments
        '
        Me.tbTComments.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTComments.Location = New System.Drawing.Point(4, 104)
        Me.tbTComments.MaxLength = 2500
        Me.tbTComments.Multiline = True
        Me.tbTComments.Name = "tbTComments"
        Me.tbTComments.Size = New System.Drawing.Size(926, 404)
        Me.tbTComments.TabIndex = 8
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(8, 514)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(475, 13)
        Me.Label48.TabIndex = 9
        Me.Label48.Text = "QUALIFICATIONS/ACHIEVEMENTS - Education, awards, community involvement, etc."
        '
        'tbTQualifications
        '
        Me.tbTQualifications.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTQualifications.Location = New System.Drawing.Point(8, 532)
        Me.tbTQualifications.MaxLength = 400
        Me.tbTQualifications.Multiline = True
        Me.tbTQualifications.Name = "tbTQualifications"
        Me.tbTQualifications.Size = New System.Drawing.Size(910, 48)
        Me.tbTQualifications.TabIndex = 10
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(8, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(152, 13)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Promotion Recommendation"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(120, 30)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(90, 28)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "NOB"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(210, 30)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(90, 28)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "Significant Problems"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(300, 30)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(90, 28)
        Me.Label52.TabIndex = 3
        Me.Label52.Text = "Progressing"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(390, 30)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(90, 28)
        Me.Label53.TabIndex = 4
        Me.Label53.Text = "Promotable"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(480, 30)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(90, 28)
        Me.Label54.TabIndex = 5
        Me.Label54.Text = "Must Promote"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(570, 30)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(90, 28)
        Me.Label55.TabIndex = 6
        Me.Label55.Text = "Early Promote"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(8, 66)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(66, 13)
        Me.Label56.TabIndex = 7
        Me.Label56.Text = "INDIVIDUAL"
        '
        'cbTPromRecNOB
        '
        Me.cbTPromRecNOB.AutoSize = True
        Me.cbTPromRecNOB.Location = New System.Drawing.Point(158, 66)
        Me.cbTPromRecNOB.Name = "cbTPromRecNOB"
        Me.cbTPromRecNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbTPromRecNOB.TabIndex = 8
        Me.cbTPromRecNOB.UseVisualStyleBackColor = True
        '
        'cbTPromRecSP
        '
        Me.cbTPromRecSP.AutoSize = True
        Me.cbTPromRecSP.Location = New System.Drawing.Point(248, 66)
        Me.cbTPromRecSP.Name = "cbTPromRecSP"
        Me.cbTPromRecSP.Size = New System.Drawing.Size(15, 14)
        Me.cbTPromRecSP.TabIndex = 9
        Me.cbTPromRecSP.UseVisualStyleBackColor = True
        '
        'cbTPromRecProg
        '
        Me.cbTPromRecProg.AutoSize = True
        Me.cbTPromRecProg.Location = New System.Drawing.Point(338, 66)
        Me.cbTPromRecProg.Name = "cbTPromRecProg"
        Me.cbTPromRecProg.Size = New System.Drawing.Size(15, 14)
        Me.cbTPromRecProg.TabIndex = 10
        Me.cbTPromRecProg.UseVisualStyleBackColor = True
        '
        'cbTPromRecProm
        '
        Me.cbTPromRecProm.AutoSize = True
        Me.cbTPromRecProm.Location = New System.Drawing.Point(428, 66)
        Me.cbTPromRecProm.Name = "cbTPromRecProm"
        Me.cbTPromRecProm.Size = New System.Drawing.Size(15, 14)
        Me.cbTPromRecProm.TabIndex = 11
        Me.cbTPromRecProm.UseVisualStyleBackColor = True
        '
        'cbTPromRecMP
        '
        Me.cbTPromRecMP.AutoSize = True
        Me.cbTPromRecMP.Location = New System.Drawing.Point(518, 66)
        Me.cbTPromRecMP.Name = "cbTPromRecMP"
        Me.cbTPromRecMP.Size = New System.Drawing.Size(15, 14)
        Me.cbTPromRecMP.TabIndex = 12
        Me.cbTPromRecMP.UseVisualStyleBackColor = True
        '
        'cbTPromRecEP
        '
        Me.cbTPromRecEP.AutoSize = True
        Me.cbTPromRecEP.Location = New System.Drawing.Point(608, 66)
        Me.cbTPromRecEP.Name = "cbTPromRecEP"
        Me.cbTPromRecEP.Size = New System.Drawing.Size(15, 14)
        Me.cbTPromRecEP.TabIndex = 13
        Me.cbTPromRecEP.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(8, 96)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(47, 13)
        Me.Label57.TabIndex = 14
        Me.Label57.Text = "SUMMARY"
        '
        'tbTSummarySP
        '
        Me.tbTSummarySP.Location = New System.Drawing.Point(230, 92)
        Me.tbTSummarySP.Name = "tbTSummarySP"
        Me.tbTSummarySP.Size = New System.Drawing.Size(50, 20)
        Me.tbTSummarySP.TabIndex = 15
        '
        'tbTSummaryProg
        '
        Me.tbTSummaryProg.Location = New System.Drawing.Point(320, 92)
        Me.tbTSummaryProg.Name = "tbTSummaryProg"
        Me.tbTSummaryProg.Size = New System.Drawing.Size(50, 20)
        Me.tbTSummaryProg.TabIndex = 16
        '
        'tbTSummaryProm
        '
        Me.tbTSummaryProm.Location = New System.Drawing.Point(410, 92)
        Me.tbTSummaryProm.Name = "tbTSummaryProm"
        Me.tbTSummaryProm.Size = New System.Drawing.Size(50, 20)
        Me.tbTSummaryProm.TabIndex = 17
        '
        'tbTSummaryMP
        '
        Me.tbTSummaryMP.Location = New System.Drawing.Point(500, 92)
        Me.tbTSummaryMP.Name = "tbTSummaryMP"
        Me.tbTSummaryMP.Size = New System.Drawing.Size(50, 20)
        Me.tbTSummaryMP.TabIndex = 18
        '
        'tbTSummaryEP
        '
        Me.tbTSummaryEP.Location = New System.Drawing.Point(590, 92)
        Me.tbTSummaryEP.Name = "tbTSummaryEP"
        Me.tbTSummaryEP.Size = New System.Drawing.Size(50, 20)
        Me.tbTSummaryEP.TabIndex = 19
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(8, 132)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(66, 13)
        Me.Label58.TabIndex = 20
        Me.Label58.Text = "Retention:"
        '
        'cbTRetentionNo
        '
        Me.cbTRetentionNo.AutoSize = True
        Me.cbTRetentionNo.Location = New System.Drawing.Point(120, 130)
        Me.cbTRetentionNo.Name = "cbTRetentionNo"
        Me.cbTRetentionNo.Size = New System.Drawing.Size(115, 17)
        Me.cbTRetentionNo.TabIndex = 21
        Me.cbTRetentionNo.Text = "Not Recommended"
        Me.cbTRetentionNo.UseVisualStyleBackColor = True
        '
        'cbTRetentionYes
        '
        Me.cbTRetentionYes.AutoSize = True
        Me.cbTRetentionYes.Location = New System.Drawing.Point(280, 130)
        Me.cbTRetentionYes.Name = "cbTRetentionYes"
        Me.cbTRetentionYes.Size = New System.Drawing.Size(90, 17)
        Me.cbTRetentionYes.TabIndex = 22
        Me.cbTRetentionYes.Text = "Recommended"
        Me.cbTRetentionYes.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(8, 166)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(152, 13)
        Me.Label59.TabIndex = 23
        Me.Label59.Text = "Reporting Senior Address"
        '
        'tbTRSAddress
        '
        Me.tbTRSAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTRSAddress.Location = New System.Drawing.Point(8, 184)
        Me.tbTRSAddress.Multiline = True
        Me.tbTRSAddress.Name = "tbTRSAddress"
        Me.tbTRSAddress.Size = New System.Drawing.Size(267, 96)
        Me.tbTRSAddress.TabIndex = 24
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(300, 166)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(239, 13)
        Me.Label60.TabIndex = 25
        Me.Label60.Text = "Senior Rater (Typed Name && Grade/Rate)"
        '
        'tbTSeniorRater
        '
        Me.tbTSeniorRater.Location = New System.Drawing.Point(300, 184)
        Me.tbTSeniorRater.Name = "tbTSeniorRater"
        Me.tbTSeniorRater.Size = New System.Drawing.Size(300, 20)
        Me.tbTSeniorRater.TabIndex = 26
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(8, 292)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(214, 13)
        Me.Label61.TabIndex = 27
        Me.Label61.Text = "Signature of Individual Evaluated:"
        '
        'cbTStatementYes
        '
        Me.cbTStatementYes.AutoSize = True
        Me.cbTStatementYes.Location = New System.Drawing.Point(8, 310)
        Me.cbTStatementYes.Name = "cbTStatementYes"
        Me.cbTStatementYes.Size = New System.Drawing.Size(214, 17)
        Me.cbTStatementYes.TabIndex = 28
        Me.cbTStatementYes.Text = "I intend to submit a statement."
        Me.cbTStatementYes.UseVisualStyleBackColor = True
        '
        'cbTStatementNo
        '
        Me.cbTStatementNo.AutoSize = True
        Me.cbTStatementNo.Location = New System.Drawing.Point(280, 310)
        Me.cbTStatementNo.Name = "cbTStatementNo"
        Me.cbTStatementNo.Size = New System.Drawing.Size(257, 17)
        Me.cbTStatementNo.TabIndex = 29
        Me.cbTStatementNo.Text = "I do not intend to submit a statement."
        Me.cbTStatementNo.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(8, 344)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(500, 13)
        Me.Label62.TabIndex = 30
        Me.Label62.Text = "Typed name, grade, command, UIC of Regular Reporting Senior on Concurrent Report"
        '
        'tbTRSInfo
        '
        Me.tbTRSInfo.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTRSInfo.Location = New System.Drawing.Point(8, 362)
        Me.tbTRSInfo.Multiline = True
        Me.tbTRSInfo.Name = "tbTRSInfo"
        Me.tbTRSInfo.Size = New System.Drawing.Size(798, 40)
        Me.tbTRSInfo.TabIndex = 31
        '
        'cbTAutoSummary
        '
        Me.cbTAutoSummary.AutoSize = True
        Me.cbTAutoSummary.Location = New System.Drawing.Point(8, 416)
        Me.cbTAutoSummary.Name = "cbTAutoSummary"
        Me.cbTAutoSummary.Size = New System.Drawing.Size(96, 17)
        Me.cbTAutoSummary.TabIndex = 32
        Me.cbTAutoSummary.Text = "Auto Summary"
        Me.cbTAutoSummary.UseVisualStyleBackColor = True
        '
        'NF_Template
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 700)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.tbTFolderName)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "NF_Template"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Folder"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
