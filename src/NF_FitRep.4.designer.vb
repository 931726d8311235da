Partial Class NF_FitRep
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'tabFFront
        '
        Me.tabFFront.Controls.Add(Me.Label326)
        Me.tabFFront.Controls.Add(Me.Label327)
        Me.tabFFront.Controls.Add(Me.Label329)
        Me.tabFFront.Controls.Add(Me.Label330)
        Me.tabFFront.Controls.Add(Me.Label331)
        Me.tabFFront.Controls.Add(Me.Label332)
        Me.tabFFront.Controls.Add(Me.Label333)
        Me.tabFFront.Controls.Add(Me.Label334)
        Me.tabFFront.Controls.Add(Me.Label336)
        Me.tabFFront.Controls.Add(Me.Label337)
        Me.tabFFront.Controls.Add(Me.Label338)
        Me.tabFFront.Controls.Add(Me.Label339)
        Me.tabFFront.Controls.Add(Me.Label340)
        Me.tabFFront.Controls.Add(Me.Label341)
        Me.tabFFront.Controls.Add(Me.Label342)
        Me.tabFFront.Controls.Add(Me.Label343)
        Me.tabFFront.Controls.Add(Me.Label344)
        Me.tabFFront.Controls.Add(Me.Label345)
        Me.tabFFront.Controls.Add(Me.Label346)
        Me.tabFFront.Controls.Add(Me.Label347)
        Me.tabFFront.Controls.Add(Me.Label348)
        Me.tabFFront.Controls.Add(Me.Label349)
        Me.tabFFront.Controls.Add(Me.Label350)
        Me.tabFFront.Controls.Add(Me.Label351)
        Me.tabFFront.Controls.Add(Me.Label352)
        Me.tabFFront.Controls.Add(Me.Label353)
        Me.tabFFront.Controls.Add(Me.Label354)
        Me.tabFFront.Controls.Add(Me.Label355)
        Me.tabFFront.Controls.Add(Me.Label356)
        Me.tabFFront.Controls.Add(Me.Label357)
        Me.tabFFront.Controls.Add(Me.Label358)
        Me.tabFFront.Controls.Add(Me.Label359)
        Me.tabFFront.Controls.Add(Me.Label360)
        Me.tabFFront.Controls.Add(Me.Label361)
        Me.tabFFront.Controls.Add(Me.tbFCounselor)
        Me.tabFFront.Controls.Add(Me.tbFPrimaryDuty)
        Me.tabFFront.Controls.Add(Me.tbFDuties)
        Me.tabFFront.Controls.Add(Me.tbFRSUIC)
        Me.tabFFront.Controls.Add(Me.tbFRSTitle)
        Me.tabFFront.Controls.Add(Me.tbFRSDesig)
        Me.tabFFront.Controls.Add(Me.tbFRSGrade)
        Me.tabFFront.Controls.Add(Me.tbFReportingSenior)
        Me.tabFFront.Controls.Add(Me.tbFPhysicalReadiness)
        Me.tabFFront.Controls.Add(Me.tbFShipStation)
        Me.tabFFront.Controls.Add(Me.tbFRate1)
        Me.tabFFront.Controls.Add(Me.tbFDesig1)
        Me.tabFFront.Controls.Add(Me.tbFUIC)
        Me.tabFFront.Controls.Add(Me.tbFName1)
        Me.tabFFront.Controls.Add(Me.tbFAchievements)
        Me.tabFFront.Controls.Add(Me.Label362)
        Me.tabFFront.Controls.Add(Me.Label363)
        Me.tabFFront.Controls.Add(Me.Label364)
        Me.tabFFront.Controls.Add(Me.Label365)
        Me.tabFFront.Controls.Add(Me.Label366)
        Me.tabFFront.Controls.Add(Me.Label367)
        Me.tabFFront.Controls.Add(Me.tbFRSSSN)
        Me.tabFFront.Controls.Add(Me.Label368)
        Me.tabFFront.Controls.Add(Me.Label369)
        Me.tabFFront.Controls.Add(Me.Label370)
        Me.tabFFront.Controls.Add(Me.Label371)
        Me.tabFFront.Controls.Add(Me.Label372)
        Me.tabFFront.Controls.Add(Me.Label373)
        Me.tabFFront.Controls.Add(Me.coFBilletSubcat)
        Me.tabFFront.Controls.Add(Me.Label374)
        Me.tabFFront.Controls.Add(Me.Label375)
        Me.tabFFront.Controls.Add(Me.Label376)
        Me.tabFFront.Controls.Add(Me.cbFConcurrent)
        Me.tabFFront.Controls.Add(Me.Label377)
        Me.tabFFront.Controls.Add(Me.cbFRegular)
        Me.tabFFront.Controls.Add(Me.Label378)
        Me.tabFFront.Controls.Add(Me.cbFNOB)
        Me.tabFFront.Controls.Add(Me.Label379)
        Me.tabFFront.Controls.Add(Me.Label380)
        Me.tabFFront.Controls.Add(Me.dteFToDate)
        Me.tabFFront.Controls.Add(Me.dteFFromDate)
        Me.tabFFront.Controls.Add(Me.Label381)
        Me.tabFFront.Controls.Add(Me.Label382)
        Me.tabFFront.Controls.Add(Me.Label384)
        Me.tabFFront.Controls.Add(Me.cbFSpecial)
        Me.tabFFront.Controls.Add(Me.cbFFrocking)
        Me.tabFFront.Controls.Add(Me.Label385)
        Me.tabFFront.Controls.Add(Me.Label386)
        Me.tabFFront.Controls.Add(Me.Label387)
        Me.tabFFront.Controls.Add(Me.cbFDetInd)
        Me.tabFFront.Controls.Add(Me.Label388)
        Me.tabFFront.Controls.Add(Me.Label389)
        Me.tabFFront.Controls.Add(Me.Label390)
        Me.tabFFront.Controls.Add(Me.lblFPeriodic)
        Me.tabFFront.Controls.Add(Me.cbFPeriodic)
        Me.tabFFront.Controls.Add(Me.lblFRptType)
        Me.tabFFront.Controls.Add(Me.dteFDateReported)
        Me.tabFFront.Controls.Add(Me.lblFDateReported)
        Me.tabFFront.Controls.Add(Me.coFPromotionStatus)
        Me.tabFFront.Controls.Add(Me.lblFPromotionStatus)
        Me.tabFFront.Controls.Add(Me.lblFType2)
        Me.tabFFront.Controls.Add(Me.lblFShipStation)
        Me.tabFFront.Controls.Add(Me.lblFUIC)
        Me.tabFFront.Controls.Add(Me.cbFATADSW)
        Me.tabFFront.Controls.Add(Me.cbFInactive)
        Me.tabFFront.Controls.Add(Me.cbFTAR)
        Me.tabFFront.Controls.Add(Me.cbFActive)
        Me.tabFFront.Controls.Add(Me.lblFType1)
        Me.tabFFront.Controls.Add(Me.tbFSSN1)
        Me.tabFFront.Controls.Add(Me.lblFSSN1)
        Me.tabFFront.Controls.Add(Me.lblFDesig1)
        Me.tabFFront.Controls.Add(Me.lblFRate1)
        Me.tabFFront.Controls.Add(Me.lblFName1)
        Me.tabFFront.Controls.Add(Me.Label403)
        Me.tabFFront.Controls.Add(Me.lblFRpt1)
        Me.tabFFront.Controls.Add(Me.ShapeContainer1)
        Me.tabFFront.Location = New System.Drawing.Point(4, 22)
        Me.tabFFront.Name = "tabFFront"
        Me.tabFFront.Size = New System.Drawing.Size(999, 496)
        Me.tabFFront.TabIndex = 0
        Me.tabFFront.Text = "Front Page"
        '
        'lblBlock29
        '
        Me.lblBlock29.AutoSize = True
        Me.lblBlock29.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlock29.ForeColor = System.Drawing.Color.Red
        Me.lblBlock29.Location = New System.Drawing.Point(506, 466)
        Me.lblBlock29.Name = "lblBlock29"
        Me.lblBlock29.Size = New System.Drawing.Size(449, 16)
        Me.lblBlock29.TabIndex = 253
        Me.lblBlock29.Text = "You are over the 4 Line limit for Block 29. Text over 4 lines will be truncated."
        Me.lblBlock29.Visible = False
        '
        'lblBlock28
        '
        Me.lblBlock28.AutoSize = True
        Me.lblBlock28.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlock28.ForeColor = System.Drawing.Color.Red
        Me.lblBlock28.Location = New System.Drawing.Point(506, 350)
        Me.lblBlock28.Name = "lblBlock28"
        Me.lblBlock28.Size = New System.Drawing.Size(449, 16)
        Me.lblBlock28.TabIndex = 252
        Me.lblBlock28.Text = "You are over the 3 Line limit for Block 28. Text over 3 lines will be truncated."
        Me.lblBlock28.Visible = False
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(715, 1491)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(58, 15)
        Me.Label180.TabIndex = 251
        Me.Label180.Text = "  expected."
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(4, 1477)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(94, 15)
        Me.Label179.TabIndex = 250
        Me.Label179.Text = "achieving mission."
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(715, 1310)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(58, 15)
        Me.Label178.TabIndex = 249
        Me.Label178.Text = "  direction."
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(715, 1295)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(202, 15)
        Me.Label173.TabIndex = 248
        Me.Label173.Text = "- The best at accepting and offering team"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(715, 1237)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(201, 15)
        Me.Label174.TabIndex = 244
        Me.Label174.Text = "- Team builder, inspires cooperation and"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(715, 1251)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(57, 15)
        Me.Label175.TabIndex = 245
        Me.Label175.Text = "  progress."
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(715, 1266)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(182, 15)
        Me.Label176.TabIndex = 246
        Me.Label176.Text = "- Talented mentor, focuses goals and"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(715, 1281)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(110, 15)
        Me.Label177.TabIndex = 247
        Me.Label177.Text = "  techniques for team."
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(413, 1295)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(179, 15)
        Me.Label168.TabIndex = 243
        Me.Label168.Text = "- Accepts and offers team direction."
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(413, 1237)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(213, 15)
        Me.Label169.TabIndex = 239
        Me.Label169.Text = "- Reinforces others' efforts, meets personal"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(413, 1251)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(120, 15)
        Me.Label170.TabIndex = 240
        Me.Label170.Text = "  commitments to team."
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(413, 1266)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(202, 15)
        Me.Label171.TabIndex = 241
        Me.Label171.Text = "- Understands team goals, employs good"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(413, 1281)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(118, 15)
        Me.Label172.TabIndex = 242
        Me.Label172.Text = "  teamwork techniques."
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(135, 1295)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(157, 15)
        Me.Label163.TabIndex = 238
        Me.Label163.Text = "- Does not take directions well."
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(135, 1237)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(180, 15)
        Me.Label164.TabIndex = 234
        Me.Label164.Text = "- Creates conflict, unwilling to work"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(135, 1251)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(176, 15)
        Me.Label165.TabIndex = 235
        Me.Label165.Text = "  with others, puts self above team."
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(135, 1266)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(172, 15)
        Me.Label166.TabIndex = 236
        Me.Label166.Text = "- Fails to understand team goals or"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(135, 1281)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(118, 15)
        Me.Label167.TabIndex = 237
        Me.Label167.Text = "  teamwork techniques."
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(4, 1296)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(68, 15)
        Me.Label159.TabIndex = 233
        Me.Label159.Text = "team results."
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(4, 1252)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(83, 15)
        Me.Label160.TabIndex = 230
        Me.Label160.Text = "TEAMWORK:"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(4, 1267)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(111, 15)
        Me.Label161.TabIndex = 231
        Me.Label161.Text = "Contributions toward"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(4, 1282)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(91, 15)
        Me.Label162.TabIndex = 232
        Me.Label162.Text = "team building and"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(4, 1029)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(65, 15)
        Me.Label158.TabIndex = 229
        Me.Label158.Text = "community."
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(5, 969)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(96, 15)
        Me.Label157.TabIndex = 228
        Me.Label157.Text = "OPPORTUNITY:"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(423, 261)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(78, 16)
        Me.Label156.TabIndex = 227
        Me.Label156.Text = "19. Ops Cdr"
        '
        'cbFOpsCdr
        '
        Me.cbFOpsCdr.AutoSize = True
        Me.cbFOpsCdr.Location = New System.Drawing.Point(504, 262)
        Me.cbFOpsCdr.Name = "cbFOpsCdr"
        Me.cbFOpsCdr.Size = New System.Drawing.Size(15, 14)
        Me.cbFOpsCdr.TabIndex = 226
        Me.cbFOpsCdr.UseVisualStyleBackColor = True
        '
        'coFDateCounseled
        '
        Me.coFDateCounseled.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coFDateCounseled.FormattingEnabled = True
        Me.coFDateCounseled.Location = New System.Drawing.Point(314, 602)
        Me.coFDateCounseled.MaxLength = 8
        Me.coFDateCounseled.Name = "coFDateCounseled"
        Me.coFDateCounseled.Size = New System.Drawing.Size(116, 26)
        Me.coFDateCounseled.TabIndex = 33
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 1557)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(407, 14)
        Me.Label2.TabIndex = 225
        Me.Label2.Text = "NAVPERS 1610/2 (11-11) FOR OFFICIAL USE ONLY - PRIVACY ACT SENSITIVE"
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
        Me.Label430.Size = New System.Drawing.Size(209, 15)
        Me.Label430.TabIndex = 223
        Me.Label430.Text = "- Gets jobs done earlier and far better than"
        '
        'Label429
        '
        Me.Label429.AutoSize = True
        Me.Label429.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label429.Location = New System.Drawing.Point(715, 1462)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(97, 15)
        Me.Label429.TabIndex = 222
        Me.Label429.Text = "  limited resources."
        '
        'Label428
        '
        Me.Label428.AutoSize = True
        Me.Label428.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label428.Location = New System.Drawing.Point(715, 1448)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(206, 15)
        Me.Label428.TabIndex = 221
        Me.Label428.Text = "- Maintains superior readiness, even with"
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label425.Location = New System.Drawing.Point(135, 1477)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(132, 15)
        Me.Label425.TabIndex = 218
        Me.Label425.Text = "- Fails to get the job done."
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label424.Location = New System.Drawing.Point(4, 1462)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(105, 15)
        Me.Label424.TabIndex = 217
        Me.Label424.Text = "planning/prioritizing"
        '
        'Label423
        '
        Me.Label423.AutoSize = True
        Me.Label423.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label423.Location = New System.Drawing.Point(4, 1448)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(88, 15)
        Me.Label423.TabIndex = 216
        Me.Label423.Text = "Taking initiative,"
        '
        'Label422
        '
        Me.Label422.AutoSize = True
        Me.Label422.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label422.Location = New System.Drawing.Point(715, 1138)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(220, 15)
        Me.Label422.TabIndex = 215
        Me.Label422.Text = "  HONOR, COURAGE, COMMITMENT."
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label421.Location = New System.Drawing.Point(413, 1138)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(220, 15)
        Me.Label421.TabIndex = 214
        Me.Label421.Text = "  HONOR, COURAGE, COMMITMENT."
        '
        'Label420
        '
        Me.Label420.AutoSize = True
        Me.Label420.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label420.Location = New System.Drawing.Point(413, 1124)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(200, 15)
        Me.Label420.TabIndex = 213
        Me.Label420.Text = "- Always lives up to Navy Core Values:"
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label419.Location = New System.Drawing.Point(413, 1110)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(56, 15)
        Me.Label419.TabIndex = 212
        Me.Label419.Text = "  program."
        '
        'Label418
        '
        Me.Label418.AutoSize = True
        Me.Label418.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label418.Location = New System.Drawing.Point(135, 1152)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(105, 15)
        Me.Label418.TabIndex = 211
        Me.Label418.Text = "  COMMITMENT."
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label417.Location = New System.Drawing.Point(135, 1138)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(189, 15)
        Me.Label417.TabIndex = 210
        Me.Label417.Text = "  Core Values: HONOR, COURAGE,"
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label416.Location = New System.Drawing.Point(135, 1124)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(189, 15)
        Me.Label416.TabIndex = 209
        Me.Label416.Text = "- Fails to live up to one or more Navy"
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label415.Location = New System.Drawing.Point(135, 1110)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(109, 15)
        Me.Label415.TabIndex = 208
        Me.Label415.Text = "  readiness standards."
        '
        'Label414
        '
        Me.Label414.AutoSize = True
        Me.Label414.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label414.Location = New System.Drawing.Point(135, 1096)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(191, 15)
        Me.Label414.TabIndex = 207
        Me.Label414.Text = "- Unable to meet one or more physical"
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label413.Location = New System.Drawing.Point(4, 1155)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(42, 15)
        Me.Label413.TabIndex = 206
        Me.Label413.Text = "Values."
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label412.Location = New System.Drawing.Point(4, 1140)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(123, 15)
        Me.Label412.TabIndex = 205
        Me.Label412.Text = "adherance to Navy Core"
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label411.Location = New System.Drawing.Point(4, 1126)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(86, 15)
        Me.Label411.TabIndex = 204
        Me.Label411.Text = "physical fitness,"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(715, 1038)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(226, 15)
        Me.Label203.TabIndex = 202
        Me.Label203.Text = "  cohesion by valuing differences as strengths."
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(715, 1023)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(214, 15)
        Me.Label204.TabIndex = 201
        Me.Label204.Text = "- The model of achievement. Develops unit"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(715, 1008)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(195, 15)
        Me.Label205.TabIndex = 200
        Me.Label205.Text = "  Command and Organizational climate."
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(715, 994)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(218, 15)
        Me.Label206.TabIndex = 199
        Me.Label206.Text = "  civilian, and families to achieve exceptional"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(715, 979)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(204, 15)
        Me.Label207.TabIndex = 198
        Me.Label207.Text = "- Initiates support programs for military,"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(715, 965)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(236, 15)
        Me.Label208.TabIndex = 197
        Me.Label208.Text = "  to professional growth/sustained commitment."
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(715, 937)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(228, 15)
        Me.Label209.TabIndex = 196
        Me.Label209.Text = "- Proactive leader/exemplary mentor. Involved"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(715, 951)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(233, 15)
        Me.Label210.TabIndex = 195
        Me.Label210.Text = "  in subordinates' personal development leading"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(715, 923)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(212, 15)
        Me.Label211.TabIndex = 194
        Me.Label211.Text = "  retention and reduced attrition objectives."
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(715, 909)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(226, 15)
        Me.Label212.TabIndex = 193
        Me.Label212.Text = "- Measurably contributes to Navy's increased"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(413, 1038)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(92, 15)
        Me.Label213.TabIndex = 192
        Me.Label213.Text = "  EO/EEO policy."
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(413, 1023)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(202, 15)
        Me.Label214.TabIndex = 191
        Me.Label214.Text = "  atmosphere of acceptance/inclusion per"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(413, 1008)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(203, 15)
        Me.Label215.TabIndex = 190
        Me.Label215.Text = "- Values differences as strengths. Fosters"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(413, 994)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(102, 15)
        Me.Label216.TabIndex = 189
        Me.Label216.Text = "  Command climate."
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(413, 979)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(209, 15)
        Me.Label217.TabIndex = 188
        Me.Label217.Text = "  of Navy personnel. Positive influence on"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(413, 965)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(228, 15)
        Me.Label218.TabIndex = 187
        Me.Label218.Text = "- Demonstrates appreciation for contributions"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(413, 937)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(199, 15)
        Me.Label219.TabIndex = 186
        Me.Label219.Text = "- Actions adequately encourage/support"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(413, 951)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(222, 15)
        Me.Label220.TabIndex = 185
        Me.Label220.Text = "  subordinates' personal/professional growth."
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(413, 923)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(230, 15)
        Me.Label221.TabIndex = 184
        Me.Label221.Text = "  retention goals. Active in decreasing attrition."
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(413, 909)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(236, 15)
        Me.Label222.TabIndex = 183
        Me.Label222.Text = "- Positive leadership supports Navy's increased"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(135, 1038)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(59, 15)
        Me.Label223.TabIndex = 182
        Me.Label223.Text = "  diversity."
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(135, 1023)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(171, 15)
        Me.Label224.TabIndex = 181
        Me.Label224.Text = "  to value differences from cultural"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(135, 1008)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(217, 15)
        Me.Label225.TabIndex = 180
        Me.Label225.Text = "- Demonstrates exclusionary behavior. Fails"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(135, 994)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(123, 15)
        Me.Label226.TabIndex = 179
        Me.Label226.Text = "  Organizational climate."
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(135, 979)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(216, 15)
        Me.Label227.TabIndex = 178
        Me.Label227.Text = "  discipline and negatively affect Command/"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(135, 965)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(178, 15)
        Me.Label228.TabIndex = 177
        Me.Label228.Text = "- Actions counter to good order and"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(135, 937)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(221, 15)
        Me.Label229.TabIndex = 176
        Me.Label229.Text = "- Uninvolved with mentoring or professional"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(4, 1014)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(74, 15)
        Me.Label230.TabIndex = 175
        Me.Label230.Text = "human worth,"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(4, 999)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(92, 15)
        Me.Label231.TabIndex = 174
        Me.Label231.Text = "and development,"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(4, 984)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(118, 15)
        Me.Label232.TabIndex = 173
        Me.Label232.Text = "Contributing to growth"
        '
        'cbFMIS2
        '
        Me.cbFMIS2.AutoSize = True
        Me.cbFMIS2.Location = New System.Drawing.Point(394, 1532)
        Me.cbFMIS2.Name = "cbFMIS2"
        Me.cbFMIS2.Size = New System.Drawing.Size(15, 14)
        Me.cbFMIS2.TabIndex = 143
        Me.cbFMIS2.UseVisualStyleBackColor = True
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
        'cbFMIS5
        '
        Me.cbFMIS5.AutoSize = True
        Me.cbFMIS5.Location = New System.Drawing.Point(941, 1532)
        Me.cbFMIS5.Name = "cbFMIS5"
        Me.cbFMIS5.Size = New System.Drawing.Size(15, 14)
        Me.cbFMIS5.TabIndex = 145
        Me.cbFMIS5.UseVisualStyleBackColor = True
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(4, 1404)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(57, 15)
        Me.Label235.TabIndex = 148
        Me.Label235.Text = "MISSION"
        '
        'cbFMIS4
        '
        Me.cbFMIS4.AutoSize = True
        Me.cbFMIS4.Location = New System.Drawing.Point(696, 1532)
        Me.cbFMIS4.Name = "cbFMIS4"
        Me.cbFMIS4.Size = New System.Drawing.Size(15, 14)
        Me.cbFMIS4.TabIndex = 146
        Me.cbFMIS4.UseVisualStyleBackColor = True
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(4, 1419)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(122, 15)
        Me.Label236.TabIndex = 149
        Me.Label236.Text = "ACCOMPLISHMENT"
        '
        'cbFMIS3
        '
        Me.cbFMIS3.AutoSize = True
        Me.cbFMIS3.Location = New System.Drawing.Point(631, 1532)
        Me.cbFMIS3.Name = "cbFMIS3"
        Me.cbFMIS3.Size = New System.Drawing.Size(15, 14)
        Me.cbFMIS3.TabIndex = 170
        Me.cbFMIS3.UseVisualStyleBackColor = True
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(4, 1434)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(105, 15)
        Me.Label237.TabIndex = 150
        Me.Label237.Text = "AND INITIATIVE:"
        '
        'cbFMIS1
        '
        Me.cbFMIS1.AutoSize = True
        Me.cbFMIS1.Location = New System.Drawing.Point(338, 1532)
        Me.cbFMIS1.Name = "cbFMIS1"
        Me.cbFMIS1.Size = New System.Drawing.Size(15, 14)
        Me.cbFMIS1.TabIndex = 169
        Me.cbFMIS1.UseVisualStyleBackColor = True
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(135, 1390)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(90, 15)
        Me.Label238.TabIndex = 151
        Me.Label238.Text = "- Lacks initiative."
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
        Me.Label240.Location = New System.Drawing.Point(135, 1448)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(152, 15)
        Me.Label240.TabIndex = 152
        Me.Label240.Text = "- Does not maintain readiness."
        '
        'cbFMISNOB
        '
        Me.cbFMISNOB.AutoSize = True
        Me.cbFMISNOB.Location = New System.Drawing.Point(116, 1532)
        Me.cbFMISNOB.Name = "cbFMISNOB"
        Me.cbFMISNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbFMISNOB.TabIndex = 144
        Me.cbFMISNOB.UseVisualStyleBackColor = True
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(135, 1419)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(149, 15)
        Me.Label241.TabIndex = 153
        Me.Label241.Text = "- Unable to plan or prioritize."
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(715, 1434)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(78, 15)
        Me.Label242.TabIndex = 167
        Me.Label242.Text = "  and foresight."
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
        Me.Label244.Size = New System.Drawing.Size(198, 15)
        Me.Label244.TabIndex = 166
        Me.Label244.Text = "- Plans/prioritizes with exceptional skill"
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
        Me.Label246.Size = New System.Drawing.Size(53, 15)
        Me.Label246.TabIndex = 165
        Me.Label246.Text = "  mission."
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
