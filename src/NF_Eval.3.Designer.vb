Partial Class NF_Eval
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.tabEFront.Controls.Add(Me.Label270)
        Me.tabEFront.Controls.Add(Me.Label271)
        Me.tabEFront.Controls.Add(Me.Label272)
        Me.tabEFront.Controls.Add(Me.Label273)
        Me.tabEFront.Controls.Add(Me.Label274)
        Me.tabEFront.Controls.Add(Me.Label275)
        Me.tabEFront.Controls.Add(Me.Label276)
        Me.tabEFront.Controls.Add(Me.Label277)
        Me.tabEFront.Controls.Add(Me.cbEEO2)
        Me.tabEFront.Controls.Add(Me.cbEEO5)
        Me.tabEFront.Controls.Add(Me.cbEEO4)
        Me.tabEFront.Controls.Add(Me.cbEEO3)
        Me.tabEFront.Controls.Add(Me.cbEEO1)
        Me.tabEFront.Controls.Add(Me.Label278)
        Me.tabEFront.Controls.Add(Me.cbEEONOB)
        Me.tabEFront.Controls.Add(Me.Label279)
        Me.tabEFront.Controls.Add(Me.Label280)
        Me.tabEFront.Controls.Add(Me.Label281)
        Me.tabEFront.Controls.Add(Me.Label282)
        Me.tabEFront.Controls.Add(Me.Label283)
        Me.tabEFront.Controls.Add(Me.Label284)
        Me.tabEFront.Controls.Add(Me.Label285)
        Me.tabEFront.Controls.Add(Me.Label286)
        Me.tabEFront.Controls.Add(Me.Label287)
        Me.tabEFront.Controls.Add(Me.Label288)
        Me.tabEFront.Controls.Add(Me.Label289)
        Me.tabEFront.Controls.Add(Me.Label290)
        Me.tabEFront.Controls.Add(Me.Label291)
        Me.tabEFront.Controls.Add(Me.cbEQual2)
        Me.tabEFront.Controls.Add(Me.cbEProf2)
        Me.tabEFront.Controls.Add(Me.cbEQual5)
        Me.tabEFront.Controls.Add(Me.cbEQual4)
        Me.tabEFront.Controls.Add(Me.cbEQual3)
        Me.tabEFront.Controls.Add(Me.cbEQual1)
        Me.tabEFront.Controls.Add(Me.Label292)
        Me.tabEFront.Controls.Add(Me.cbEQualNOB)
        Me.tabEFront.Controls.Add(Me.Label293)
        Me.tabEFront.Controls.Add(Me.Label294)
        Me.tabEFront.Controls.Add(Me.Label295)
        Me.tabEFront.Controls.Add(Me.Label296)
        Me.tabEFront.Controls.Add(Me.Label297)
        Me.tabEFront.Controls.Add(Me.Label298)
        Me.tabEFront.Controls.Add(Me.Label299)
        Me.tabEFront.Controls.Add(Me.Label300)
        Me.tabEFront.Controls.Add(Me.Label301)
        Me.tabEFront.Controls.Add(Me.Label302)
        Me.tabEFront.Controls.Add(Me.Label303)
        Me.tabEFront.Controls.Add(Me.Label304)
        Me.tabEFront.Controls.Add(Me.Label305)
        Me.tabEFront.Controls.Add(Me.Label306)
        Me.tabEFront.Controls.Add(Me.Label307)
        Me.tabEFront.Controls.Add(Me.Label308)
        Me.tabEFront.Controls.Add(Me.Label309)
        Me.tabEFront.Controls.Add(Me.Label310)
        Me.tabEFront.Controls.Add(Me.Label311)
        Me.tabEFront.Controls.Add(Me.Label312)
        Me.tabEFront.Controls.Add(Me.Label313)
        Me.tabEFront.Controls.Add(Me.cbEProf5)
        Me.tabEFront.Controls.Add(Me.cbEProf4)
        Me.tabEFront.Controls.Add(Me.cbEProf3)
        Me.tabEFront.Controls.Add(Me.cbEProf1)
        Me.tabEFront.Controls.Add(Me.Label314)
        Me.tabEFront.Controls.Add(Me.cbEProfNOB)
        Me.tabEFront.Controls.Add(Me.Label315)
        Me.tabEFront.Controls.Add(Me.Label316)
        Me.tabEFront.Controls.Add(Me.Label317)
        Me.tabEFront.Controls.Add(Me.Label318)
        Me.tabEFront.Controls.Add(Me.Label319)
        Me.tabEFront.Controls.Add(Me.Label320)
        Me.tabEFront.Controls.Add(Me.Label321)
        Me.tabEFront.Controls.Add(Me.Label322)
        Me.tabEFront.Controls.Add(Me.Label323)
        Me.tabEFront.Controls.Add(Me.Label324)
        Me.tabEFront.Controls.Add(Me.Label325)
        Me.tabEFront.Controls.Add(Me.Label326)
        Me.tabEFront.Controls.Add(Me.Label327)
        Me.tabEFront.Controls.Add(Me.Label328)
        Me.tabEFront.Controls.Add(Me.Label329)
        Me.tabEFront.Controls.Add(Me.Label330)
        Me.tabEFront.Controls.Add(Me.Label331)
        Me.tabEFront.Controls.Add(Me.Label332)
        Me.tabEFront.Controls.Add(Me.Label333)
        Me.tabEFront.Controls.Add(Me.Label334)
        Me.tabEFront.Controls.Add(Me.Label335)
        Me.tabEFront.Controls.Add(Me.Label336)
        Me.tabEFront.Controls.Add(Me.Label337)
        Me.tabEFront.Controls.Add(Me.Label338)
        Me.tabEFront.Controls.Add(Me.Label339)
        Me.tabEFront.Controls.Add(Me.Label340)
        Me.tabEFront.Controls.Add(Me.Label341)
        Me.tabEFront.Controls.Add(Me.Label342)
        Me.tabEFront.Controls.Add(Me.Label343)
        Me.tabEFront.Controls.Add(Me.Label344)
        Me.tabEFront.Controls.Add(Me.Label345)
        Me.tabEFront.Controls.Add(Me.Label346)
        Me.tabEFront.Controls.Add(Me.Label347)
        Me.tabEFront.Controls.Add(Me.Label348)
        Me.tabEFront.Controls.Add(Me.Label349)
        Me.tabEFront.Controls.Add(Me.Label350)
        Me.tabEFront.Controls.Add(Me.Label351)
        Me.tabEFront.Controls.Add(Me.Label352)
        Me.tabEFront.Controls.Add(Me.Label353)
        Me.tabEFront.Controls.Add(Me.Label354)
        Me.tabEFront.Controls.Add(Me.Label355)
        Me.tabEFront.Controls.Add(Me.Label356)
        Me.tabEFront.Controls.Add(Me.Label357)
        Me.tabEFront.Controls.Add(Me.Label358)
        Me.tabEFront.Controls.Add(Me.Label359)
        Me.tabEFront.Controls.Add(Me.Label360)
        Me.tabEFront.Controls.Add(Me.Label361)
        Me.tabEFront.Controls.Add(Me.tbECounselor)
        Me.tabEFront.Controls.Add(Me.tbEPrimaryDuty)
        Me.tabEFront.Controls.Add(Me.tbEDuties)
        Me.tabEFront.Controls.Add(Me.tbERSUIC)
        Me.tabEFront.Controls.Add(Me.tbERSTitle)
        Me.tabEFront.Controls.Add(Me.tbERSDesig)
        Me.tabEFront.Controls.Add(Me.tbERSGrade)
        Me.tabEFront.Controls.Add(Me.tbEReportingSenior)
        Me.tabEFront.Controls.Add(Me.tbEPhysicalReadiness)
        Me.tabEFront.Controls.Add(Me.tbEShipStation)
        Me.tabEFront.Controls.Add(Me.tbERate1)
        Me.tabEFront.Controls.Add(Me.tbEDesig1)
        Me.tabEFront.Controls.Add(Me.tbEUIC)
        Me.tabEFront.Controls.Add(Me.tbEName1)
        Me.tabEFront.Controls.Add(Me.tbEAchievements)
        Me.tabEFront.Controls.Add(Me.Label362)
        Me.tabEFront.Controls.Add(Me.Label363)
        Me.tabEFront.Controls.Add(Me.Label364)
        Me.tabEFront.Controls.Add(Me.Label365)
        Me.tabEFront.Controls.Add(Me.Label366)
        Me.tabEFront.Controls.Add(Me.Label367)
        Me.tabEFront.Controls.Add(Me.tbERSSSN)
        Me.tabEFront.Controls.Add(Me.Label368)
        Me.tabEFront.Controls.Add(Me.Label369)
        Me.tabEFront.Controls.Add(Me.Label370)
        Me.tabEFront.Controls.Add(Me.Label371)
        Me.tabEFront.Controls.Add(Me.Label372)
        Me.tabEFront.Controls.Add(Me.Label373)
        Me.tabEFront.Controls.Add(Me.coEBilletSubcat)
        Me.tabEFront.Controls.Add(Me.Label374)
        Me.tabEFront.Controls.Add(Me.Label375)
        Me.tabEFront.Controls.Add(Me.Label376)
        Me.tabEFront.Controls.Add(Me.cbEConcurrent)
        Me.tabEFront.Controls.Add(Me.Label377)
        Me.tabEFront.Controls.Add(Me.cbERegular)
        Me.tabEFront.Controls.Add(Me.Label378)
        Me.tabEFront.Controls.Add(Me.cbENOB)
        Me.tabEFront.Controls.Add(Me.Label379)
        Me.tabEFront.Controls.Add(Me.Label380)
        Me.tabEFront.Controls.Add(Me.dteEToDate)
        Me.tabEFront.Controls.Add(Me.dteEFromDate)
        Me.tabEFront.Controls.Add(Me.Label381)
        Me.tabEFront.Controls.Add(Me.Label382)
        Me.tabEFront.Controls.Add(Me.Label384)
        Me.tabEFront.Controls.Add(Me.cbESpecial)
        Me.tabEFront.Controls.Add(Me.cbEFrocking)
        Me.tabEFront.Controls.Add(Me.Label385)
        Me.tabEFront.Controls.Add(Me.Label386)
        Me.tabEFront.Controls.Add(Me.Label387)
        Me.tabEFront.Controls.Add(Me.cbEDetInd)
        Me.tabEFront.Controls.Add(Me.Label388)
        Me.tabEFront.Controls.Add(Me.Label389)
        Me.tabEFront.Controls.Add(Me.Label390)
        Me.tabEFront.Controls.Add(Me.lblEPeriodic)
        Me.tabEFront.Controls.Add(Me.cbEPeriodic)
        Me.tabEFront.Controls.Add(Me.lblERptType)
        Me.tabEFront.Controls.Add(Me.dteEDateReported)
        Me.tabEFront.Controls.Add(Me.lblEDateReported)
        Me.tabEFront.Controls.Add(Me.coEPromotionStatus)
        Me.tabEFront.Controls.Add(Me.lblEPromotionStatus)
        Me.tabEFront.Controls.Add(Me.lblEType2)
        Me.tabEFront.Controls.Add(Me.lblEShipStation)
        Me.tabEFront.Controls.Add(Me.lblEUIC)
        Me.tabEFront.Controls.Add(Me.cbEATADSW)
        Me.tabEFront.Controls.Add(Me.cbEInactive)
        Me.tabEFront.Controls.Add(Me.cbETAR)
        Me.tabEFront.Controls.Add(Me.cbEActive)
        Me.tabEFront.Controls.Add(Me.lblEType1)
        Me.tabEFront.Controls.Add(Me.tbESSN1)
        Me.tabEFront.Controls.Add(Me.lblESSN1)
        Me.tabEFront.Controls.Add(Me.lblEDesig1)
        Me.tabEFront.Controls.Add(Me.lblERate1)
        Me.tabEFront.Controls.Add(Me.lblEName1)
        Me.tabEFront.Controls.Add(Me.Label403)
        Me.tabEFront.Controls.Add(Me.lblERpt1)
        Me.tabEFront.Controls.Add(Me.ShapeContainer1)
        Me.tabEFront.Location = New System.Drawing.Point(4, 22)
        Me.tabEFront.Name = "tabEFront"
        Me.tabEFront.Size = New System.Drawing.Size(999, 496)
        Me.tabEFront.TabIndex = 0
        Me.tabEFront.Text = "Front Page"
        '
        'lblBlock29
        '
        Me.lblBlock29.AutoSize = True
        Me.lblBlock29.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlock29.ForeColor = System.Drawing.Color.Red
        Me.lblBlock29.Location = New System.Drawing.Point(505, 466)
        Me.lblBlock29.Name = "lblBlock29"
        Me.lblBlock29.Size = New System.Drawing.Size(449, 16)
        Me.lblBlock29.TabIndex = 227
        Me.lblBlock29.Text = "You are over the 4 Line limit for Block 29. Text over 4 lines will be truncated."
        Me.lblBlock29.Visible = False
        '
        'lblBlock28
        '
        Me.lblBlock28.AutoSize = True
        Me.lblBlock28.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlock28.ForeColor = System.Drawing.Color.Red
        Me.lblBlock28.Location = New System.Drawing.Point(505, 350)
        Me.lblBlock28.Name = "lblBlock28"
        Me.lblBlock28.Size = New System.Drawing.Size(449, 16)
        Me.lblBlock28.TabIndex = 226
        Me.lblBlock28.Text = "You are over the 3 Line limit for Block 28. Text over 3 lines will be truncated."
        Me.lblBlock28.Visible = False
        '
        'coEDateCounseled
        '
        Me.coEDateCounseled.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coEDateCounseled.FormattingEnabled = True
        Me.coEDateCounseled.Location = New System.Drawing.Point(314, 602)
        Me.coEDateCounseled.MaxLength = 8
        Me.coEDateCounseled.Name = "coEDateCounseled"
        Me.coEDateCounseled.Size = New System.Drawing.Size(116, 26)
        Me.coEDateCounseled.TabIndex = 33
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 1557)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(413, 14)
        Me.Label2.TabIndex = 225
        Me.Label2.Text = "NAVPERS 1616/26 (08-10) FOR OFFICIAL USE ONLY - PRIVACY ACT SENSITIVE"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(545, 167)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 16)
        Me.Label1.TabIndex = 224
        Me.Label1.Text = "Period of Report"
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label430.Location = New System.Drawing.Point(715, 1476)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(92, 15)
        Me.Label430.TabIndex = 223
        Me.Label430.Text = "  the hardest jobs."
        '
        'Label429
        '
        Me.Label429.AutoSize = True
        Me.Label429.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label429.Location = New System.Drawing.Point(715, 1462)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(200, 15)
        Me.Label429.TabIndex = 222
        Me.Label429.Text = "- Seeks extra responsibility and takes on"
        '
        'Label428
        '
        Me.Label428.AutoSize = True
        Me.Label428.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label428.Location = New System.Drawing.Point(715, 1448)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(115, 15)
        Me.Label428.TabIndex = 221
        Me.Label428.Text = "  exceptional foresight."
        '
        'Label427
        '
        Me.Label427.AutoSize = True
        Me.Label427.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label427.Location = New System.Drawing.Point(413, 1462)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(83, 15)
        Me.Label427.TabIndex = 220
        Me.Label427.Text = "  responsibility."
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label426.Location = New System.Drawing.Point(413, 1448)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(199, 15)
        Me.Label426.TabIndex = 219
        Me.Label426.Text = "- Reliable, dependable, willingly accepts"
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label425.Location = New System.Drawing.Point(135, 1434)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(122, 15)
        Me.Label425.TabIndex = 218
        Me.Label425.Text = "- Avoids responsibility."
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label424.Location = New System.Drawing.Point(4, 1462)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(48, 15)
        Me.Label424.TabIndex = 217
        Me.Label424.Text = "of work."
        '
        'Label423
        '
        Me.Label423.AutoSize = True
        Me.Label423.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label423.Location = New System.Drawing.Point(4, 1448)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(125, 15)
        Me.Label423.TabIndex = 216
        Me.Label423.Text = "Responsibility, quantity"
        '
        'Label422
        '
        Me.Label422.AutoSize = True
        Me.Label422.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label422.Location = New System.Drawing.Point(715, 1295)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(220, 15)
        Me.Label422.TabIndex = 215
        Me.Label422.Text = "  HONOR, COURAGE, COMMITMENT."
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label421.Location = New System.Drawing.Point(413, 1323)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(220, 15)
        Me.Label421.TabIndex = 214
        Me.Label421.Text = "  HONOR, COURAGE, COMMITMENT."
        '
        'Label420
        '
        Me.Label420.AutoSize = True
        Me.Label420.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label420.Location = New System.Drawing.Point(413, 1309)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(200, 15)
        Me.Label420.TabIndex = 213
        Me.Label420.Text = "- Always lives up to Navy Core Values:"
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label419.Location = New System.Drawing.Point(413, 1295)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(56, 15)
        Me.Label419.TabIndex = 212
        Me.Label419.Text = "  program."
        '
        'Label418
        '
        Me.Label418.AutoSize = True
        Me.Label418.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label418.Location = New System.Drawing.Point(135, 1335)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(105, 15)
        Me.Label418.TabIndex = 211
        Me.Label418.Text = "  COMMITMENT."
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label417.Location = New System.Drawing.Point(135, 1321)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(189, 15)
        Me.Label417.TabIndex = 210
        Me.Label417.Text = "  Core Values: HONOR, COURAGE,"
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label416.Location = New System.Drawing.Point(135, 1307)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(186, 15)
        Me.Label416.TabIndex = 209
        Me.Label416.Text = "- fails to live up to one or more Navy"
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label415.Location = New System.Drawing.Point(135, 1293)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(109, 15)
        Me.Label415.TabIndex = 208
        Me.Label415.Text = "  readiness standards."
        '
        'Label414
        '
        Me.Label414.AutoSize = True
        Me.Label414.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label414.Location = New System.Drawing.Point(135, 1279)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(191, 15)
        Me.Label414.TabIndex = 207
        Me.Label414.Text = "- Unable to meet one or more physical"
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label413.Location = New System.Drawing.Point(4, 1324)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(42, 15)
        Me.Label413.TabIndex = 206
        Me.Label413.Text = "Values."
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label412.Location = New System.Drawing.Point(4, 1309)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(123, 15)
        Me.Label412.TabIndex = 205
        Me.Label412.Text = "adherance to Navy Core"
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label411.Location = New System.Drawing.Point(4, 1295)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(86, 15)
        Me.Label411.TabIndex = 204
        Me.Label411.Text = "physical fitness,"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(715, 1196)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(226, 15)
        Me.Label203.TabIndex = 202
        Me.Label203.Text = "  cohesion by valuing differences as strengths."
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(715, 1181)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(214, 15)
        Me.Label204.TabIndex = 201
        Me.Label204.Text = "- The model of achievement. Develops unit"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(715, 1166)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(195, 15)
        Me.Label205.TabIndex = 200
        Me.Label205.Text = "  Command and Organizational climate."
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(715, 1152)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(218, 15)
        Me.Label206.TabIndex = 199
        Me.Label206.Text = "  civilian, and families to achieve exceptional"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(715, 1137)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(204, 15)
        Me.Label207.TabIndex = 198
        Me.Label207.Text = "- Initiates support programs for military,"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(715, 1123)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(236, 15)
        Me.Label208.TabIndex = 197
        Me.Label208.Text = "  to professional growth/sustained commitment."
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(715, 1095)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(228, 15)
        Me.Label209.TabIndex = 196
        Me.Label209.Text = "- Proactive leader/exemplary mentor. Involved"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(715, 1109)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(233, 15)
        Me.Label210.TabIndex = 195
        Me.Label210.Text = "  in subordinates' personal development leading"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(715, 1081)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(212, 15)
        Me.Label211.TabIndex = 194
        Me.Label211.Text = "  retention and reduced attrition objectives."
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(715, 1067)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(226, 15)
        Me.Label212.TabIndex = 193
        Me.Label212.Text = "- Measurably contributes to Navy's increased"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(413, 1196)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(92, 15)
        Me.Label213.TabIndex = 192
        Me.Label213.Text = "  EO/EEO policy."
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(413, 1181)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(202, 15)
        Me.Label214.TabIndex = 191
        Me.Label214.Text = "  atmosphere of acceptance/inclusion per"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(413, 1166)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(203, 15)
        Me.Label215.TabIndex = 190
        Me.Label215.Text = "- Values differences as strengths. Fosters"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(413, 1152)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(102, 15)
        Me.Label216.TabIndex = 189
        Me.Label216.Text = "  Command climate."
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(413, 1137)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(209, 15)
        Me.Label217.TabIndex = 188
        Me.Label217.Text = "  of Navy personnel. Positive influence on"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(413, 1123)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(228, 15)
        Me.Label218.TabIndex = 187
        Me.Label218.Text = "- Demonstrates appreciation for contributions"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(413, 1095)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(199, 15)
        Me.Label219.TabIndex = 186
        Me.Label219.Text = "- Actions adequately encourage/support"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(413, 1109)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(222, 15)
        Me.Label220.TabIndex = 185
        Me.Label220.Text = "  subordinates' personal/professional growth."
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(413, 1081)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(230, 15)
        Me.Label221.TabIndex = 184
        Me.Label221.Text = "  retention goals. Active in decreasing attrition."
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(413, 1067)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(236, 15)
        Me.Label222.TabIndex = 183
        Me.Label222.Text = "- Positive leadership supports Navy's increased"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(135, 1196)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(59, 15)
        Me.Label223.TabIndex = 182
        Me.Label223.Text = "  diversity."
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(135, 1181)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(171, 15)
        Me.Label224.TabIndex = 181
        Me.Label224.Text = "  to value differences from cultural"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(135, 1166)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(217, 15)
        Me.Label225.TabIndex = 180
        Me.Label225.Text = "- Demonstrates exclusionary behavior. Fails"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(135, 1152)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(123, 15)
        Me.Label226.TabIndex = 179
        Me.Label226.Text = "  Organizational climate."
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(135, 1137)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(216, 15)
        Me.Label227.TabIndex = 178
        Me.Label227.Text = "  discipline and negatively affect Command/"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(135, 1123)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(178, 15)
        Me.Label228.TabIndex = 177
        Me.Label228.Text = "- Actions counter to good order and"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(135, 1095)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(221, 15)
        Me.Label229.TabIndex = 176
        Me.Label229.Text = "- Uninvolved with mentoring or professional"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(4, 1171)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(100, 15)
        Me.Label230.TabIndex = 175
        Me.Label230.Text = "worth, community."
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(4, 1156)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(127, 15)
        Me.Label231.TabIndex = 174
        Me.Label231.Text = "and development, human"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(4, 1141)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(118, 15)
        Me.Label232.TabIndex = 173
        Me.Label232.Text = "Contributing to growth"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(4, 1126)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(96, 15)
        Me.Label233.TabIndex = 172
        Me.Label233.Text = "OPPORTUNITY:"
        '
        'cbEPA2
        '
        Me.cbEPA2.AutoSize = True
        Me.cbEPA2.Location = New System.Drawing.Point(394, 1532)
        Me.cbEPA2.Name = "cbEPA2"
        Me.cbEPA2.Size = New System.Drawing.Size(15, 14)
        Me.cbEPA2.TabIndex = 143
        Me.cbEPA2.UseVisualStyleBackColor = True
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(4, 1390)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(22, 15)
        Me.Label234.TabIndex = 147
        Me.Label234.Text = "37."
        '
        'cbEPA5
        '
        Me.cbEPA5.AutoSize = True
        Me.cbEPA5.Location = New System.Drawing.Point(941, 1532)
        Me.cbEPA5.Name = "cbEPA5"
        Me.cbEPA5.Size = New System.Drawing.Size(15, 14)
        Me.cbEPA5.TabIndex = 145
        Me.cbEPA5.UseVisualStyleBackColor = True
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(4, 1404)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(94, 15)
        Me.Label235.TabIndex = 148
        Me.Label235.Text = "PERSONAL JOB"
        '
        'cbEPA4
        '
        Me.cbEPA4.AutoSize = True
        Me.cbEPA4.Location = New System.Drawing.Point(696, 1532)
        Me.cbEPA4.Name = "cbEPA4"
        Me.cbEPA4.Size = New System.Drawing.Size(15, 14)
        Me.cbEPA4.TabIndex = 146
        Me.cbEPA4.UseVisualStyleBackColor = True
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(4, 1419)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(125, 15)
        Me.Label236.TabIndex = 149
        Me.Label236.Text = "ACCOMPLISHMENT/"
        '
        'cbEPA3
        '
        Me.cbEPA3.AutoSize = True
        Me.cbEPA3.Location = New System.Drawing.Point(631, 1532)
        Me.cbEPA3.Name = "cbEPA3"
        Me.cbEPA3.Size = New System.Drawing.Size(15, 14)
        Me.cbEPA3.TabIndex = 170
        Me.cbEPA3.UseVisualStyleBackColor = True
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(4, 1434)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(75, 15)
        Me.Label237.TabIndex = 150
        Me.Label237.Text = "INITIATIVE:"
        '
        'cbEPA1
        '
        Me.cbEPA1.AutoSize = True
        Me.cbEPA1.Location = New System.Drawing.Point(338, 1532)
        Me.cbEPA1.Name = "cbEPA1"
        Me.cbEPA1.Size = New System.Drawing.Size(15, 14)
        Me.cbEPA1.TabIndex = 169
        Me.cbEPA1.UseVisualStyleBackColor = True
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(135, 1390)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(195, 15)
        Me.Label238.TabIndex = 151
        Me.Label238.Text = "- Needs prodding to attain qualification"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(77, 1531)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(33, 15)
        Me.Label239.TabIndex = 168
        Me.Label239.Text = "NOB"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(135, 1404)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(74, 15)
        Me.Label240.TabIndex = 152
        Me.Label240.Text = "  or finish job."
        '
        'cbEPANOB
        '
        Me.cbEPANOB.AutoSize = True
        Me.cbEPANOB.Location = New System.Drawing.Point(116, 1532)
        Me.cbEPANOB.Name = "cbEPANOB"
        Me.cbEPANOB.Size = New System.Drawing.Size(15, 14)
        Me.cbEPANOB.TabIndex = 144
        Me.cbEPANOB.UseVisualStyleBackColor = True
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(135, 1419)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(103, 15)
        Me.Label241.TabIndex = 153
        Me.Label241.Text = "- Prioritizes poorly."
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(715, 1434)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(173, 15)
        Me.Label242.TabIndex = 167
        Me.Label242.Text = "- Plans/prioritizes wisely and with"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(357, 1390)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(14, 15)
        Me.Label243.TabIndex = 154
        Me.Label243.Text = "- "
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(715, 1419)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(58, 15)
        Me.Label244.TabIndex = 166
        Me.Label244.Text = "  expected."
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(357, 1419)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(14, 15)
        Me.Label245.TabIndex = 155
        Me.Label245.Text = "- "
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(715, 1404)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(178, 15)
        Me.Label246.TabIndex = 165
        Me.Label246.Text = "  qualifications early, far better than"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(357, 1448)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(14, 15)
        Me.Label247.TabIndex = 156
        Me.Label247.Text = "- "
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(715, 1390)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(212, 15)
        Me.Label248.TabIndex = 164
        Me.Label248.Text = "- Energetic self-starter. Completes tasks or"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(413, 1390)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(195, 15)
        Me.Label249.TabIndex = 157
        Me.Label249.Text = "- Productive and motivated. Completes"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(650, 1448)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(14, 15)
        Me.Label250.TabIndex = 163
        Me.Label250.Text = "- "
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(413, 1404)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(186, 15)
        Me.Label251.TabIndex = 158
        Me.Label251.Text = "  tasks and qualifications fully and on"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(650, 1419)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(14, 15)
        Me.Label252.TabIndex = 162
        Me.Label252.Text = "- "
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(413, 1419)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(37, 15)
        Me.Label253.TabIndex = 159
        Me.Label253.Text = "  time."
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(650, 1390)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(14, 15)
        Me.Label254.TabIndex = 161
        Me.Label254.Text = "- "
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(413, 1434)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(150, 15)
        Me.Label255.TabIndex = 160
        Me.Label255.Text = "- Plans/prioritizes effectively."
        '
        'cbEMil2
        '
        Me.cbEMil2.AutoSize = True
        Me.cbEMil2.Location = New System.Drawing.Point(394, 1368)
        Me.cbEMil2.Name = "cbEMil2"
        Me.cbEMil2.Size = New System.Drawing.Size(15, 14)
        Me.cbEMil2.TabIndex = 143
        Me.cbEMil2.UseVisualStyleBackColor = True
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(357, 1237)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(14, 15)
        Me.Label256.TabIndex = 154
        Me.Label256.Text = "- "
        '
        'cbEMil5
        '
        Me.cbEMil5.AutoSize = True
        Me.cbEMil5.Location = New System.Drawing.Point(941, 1368)
        Me.cbEMil5.Name = "cbEMil5"
        Me.cbEMil5.Size = New System.Drawing.Size(15, 14)
        Me.cbEMil5.TabIndex = 145
        Me.cbEMil5.UseVisualStyleBackColor = True
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(4, 1237)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(22, 15)
        Me.Label257.TabIndex = 147
        Me.Label257.Text = "36."
        '
        'cbEMil4
        '
        Me.cbEMil4.AutoSize = True
        Me.cbEMil4.Location = New System.Drawing.Point(696, 1368)
        Me.cbEMil4.Name = "cbEMil4"
        Me.cbEMil4.Size = New System.Drawing.Size(15, 14)
        Me.cbEMil4.TabIndex = 146
        Me.cbEMil4.UseVisualStyleBackColor = True
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(4, 1251)
    End Sub

End Class
