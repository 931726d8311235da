Partial Class NF_Chief
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()



        '
        'tbCRSInfo
        '
        tbCRSInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCRSInfo.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCRSInfo.Location = New System.Drawing.Point(4, 1518)
        tbCRSInfo.MaxLength = 71
        tbCRSInfo.Name = "tbCRSInfo"
        tbCRSInfo.Size = New System.Drawing.Size(798, 17)
        tbCRSInfo.TabIndex = 41
        '
        'tbCSumGrpAvg
        '
        tbCSumGrpAvg.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCSumGrpAvg.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCSumGrpAvg.Location = New System.Drawing.Point(380, 1432)
        tbCSumGrpAvg.MaxLength = 28
        tbCSumGrpAvg.Name = "tbCSumGrpAvg"
        tbCSumGrpAvg.Size = New System.Drawing.Size(93, 19)
        tbCSumGrpAvg.TabIndex = 393
        '
        'tbCRSAddress
        '
        tbCRSAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCRSAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCRSAddress.Location = New System.Drawing.Point(688, 1240)
        tbCRSAddress.Multiline = True
        tbCRSAddress.Name = "tbCRSAddress"
        tbCRSAddress.Size = New System.Drawing.Size(267, 96)
        tbCRSAddress.TabIndex = 36
        '
        'tbCSummaryEP
        '
        tbCSummaryEP.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCSummaryEP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCSummaryEP.Location = New System.Drawing.Point(608, 1309)
        tbCSummaryEP.Name = "tbCSummaryEP"
        tbCSummaryEP.Size = New System.Drawing.Size(56, 19)
        tbCSummaryEP.TabIndex = 33
        '
        'tbCSummaryMP
        '
        tbCSummaryMP.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCSummaryMP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCSummaryMP.Location = New System.Drawing.Point(512, 1309)
        tbCSummaryMP.Name = "tbCSummaryMP"
        tbCSummaryMP.Size = New System.Drawing.Size(56, 19)
        tbCSummaryMP.TabIndex = 32
        '
        'tbCSummaryProm
        '
        tbCSummaryProm.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCSummaryProm.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCSummaryProm.Location = New System.Drawing.Point(417, 1309)
        tbCSummaryProm.Name = "tbCSummaryProm"
        tbCSummaryProm.Size = New System.Drawing.Size(56, 19)
        tbCSummaryProm.TabIndex = 31
        '
        'tbCSummaryProg
        '
        tbCSummaryProg.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCSummaryProg.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCSummaryProg.Location = New System.Drawing.Point(322, 1309)
        tbCSummaryProg.Name = "tbCSummaryProg"
        tbCSummaryProg.Size = New System.Drawing.Size(56, 19)
        tbCSummaryProg.TabIndex = 30
        '
        'tbCSummarySP
        '
        tbCSummarySP.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCSummarySP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCSummarySP.Location = New System.Drawing.Point(223, 1309)
        tbCSummarySP.Name = "tbCSummarySP"
        tbCSummarySP.Size = New System.Drawing.Size(56, 19)
        tbCSummarySP.TabIndex = 29
        '
        'cbCPromRecEP
        '
        cbCPromRecEP.AutoSize = True
        cbCPromRecEP.Location = New System.Drawing.Point(630, 1271)
        cbCPromRecEP.Name = "cbCPromRecEP"
        cbCPromRecEP.Size = New System.Drawing.Size(15, 14)
        cbCPromRecEP.TabIndex = 28
        cbCPromRecEP.UseVisualStyleBackColor = True
        '
        'cbCPromRecMP
        '
        cbCPromRecMP.AutoSize = True
        cbCPromRecMP.Location = New System.Drawing.Point(535, 1271)
        cbCPromRecMP.Name = "cbCPromRecMP"
        cbCPromRecMP.Size = New System.Drawing.Size(15, 14)
        cbCPromRecMP.TabIndex = 27
        cbCPromRecMP.UseVisualStyleBackColor = True
        '
        'cbCPromRecProm
        '
        cbCPromRecProm.AutoSize = True
        cbCPromRecProm.Location = New System.Drawing.Point(438, 1271)
        cbCPromRecProm.Name = "cbCPromRecProm"
        cbCPromRecProm.Size = New System.Drawing.Size(15, 14)
        cbCPromRecProm.TabIndex = 26
        cbCPromRecProm.UseVisualStyleBackColor = True
        '
        'cbCPromRecProg
        '
        cbCPromRecProg.AutoSize = True
        cbCPromRecProg.Location = New System.Drawing.Point(341, 1271)
        cbCPromRecProg.Name = "cbCPromRecProg"
        cbCPromRecProg.Size = New System.Drawing.Size(15, 14)
        cbCPromRecProg.TabIndex = 25
        cbCPromRecProg.UseVisualStyleBackColor = True
        '
        'cbCPromRecSP
        '
        cbCPromRecSP.AutoSize = True
        cbCPromRecSP.Location = New System.Drawing.Point(243, 1271)
        cbCPromRecSP.Name = "cbCPromRecSP"
        cbCPromRecSP.Size = New System.Drawing.Size(15, 14)
        cbCPromRecSP.TabIndex = 24
        cbCPromRecSP.UseVisualStyleBackColor = True
        '
        'cbCPromRecNOB
        '
        cbCPromRecNOB.AutoSize = True
        cbCPromRecNOB.Location = New System.Drawing.Point(148, 1271)
        cbCPromRecNOB.Name = "cbCPromRecNOB"
        cbCPromRecNOB.Size = New System.Drawing.Size(15, 14)
        cbCPromRecNOB.TabIndex = 23
        cbCPromRecNOB.UseVisualStyleBackColor = True
        '
        'tbCComments
        '
        tbCComments.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCComments.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCComments.Location = New System.Drawing.Point(16, 715)
        tbCComments.MaxLength = 2500
        tbCComments.Multiline = True
        tbCComments.Name = "tbCComments"
        tbCComments.Size = New System.Drawing.Size(926, 484)
        tbCComments.TabIndex = 21
        '
        'Label155
        '
        Label155.AutoSize = True
        Label155.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label155.Location = New System.Drawing.Point(818, 1522)
        Label155.Name = "Label155"
        Label155.Size = New System.Drawing.Size(33, 15)
        Label155.TabIndex = 374
        Label155.Text = "Date:"
        '
        'Label154
        '
        Label154.AutoSize = True
        Label154.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label154.Location = New System.Drawing.Point(818, 1434)
        Label154.Name = "Label154"
        Label154.Size = New System.Drawing.Size(33, 15)
        Label154.TabIndex = 373
        Label154.Text = "Date:"
        '
        'Label153
        '
        Label153.AutoSize = True
        Label153.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label153.Location = New System.Drawing.Point(4, 1463)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(504, 15)
        Label153.TabIndex = 372
        Label153.Text = "47.Typed name, grade, command, UIC and signature of Regular Reporting Senior on Co" & _
            "ncurrent Report"
        '
        'Label152
        '
        Label152.AutoSize = True
        Label152.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label152.Location = New System.Drawing.Point(243, 1433)
        Label152.Name = "Label152"
        Label152.Size = New System.Drawing.Size(133, 15)
        Label152.TabIndex = 371
        Label152.Text = "Summary Group Average:"
        '
        'Label151
        '
        Label151.AutoSize = True
        Label151.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label151.Location = New System.Drawing.Point(4, 1350)
        Label151.Name = "Label151"
        Label151.Size = New System.Drawing.Size(166, 15)
        Label151.TabIndex = 370
        Label151.Text = "45. Signature of Reporting Senior"
        '
        'Label149
        '
        Label149.AutoSize = True
        Label149.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label149.Location = New System.Drawing.Point(366, 1401)
        Label149.Name = "Label149"
        Label149.Size = New System.Drawing.Size(33, 15)
        Label149.TabIndex = 368
        Label149.Text = "Date:"
        '
        'Label148
        '
        Label148.AutoSize = True
        Label148.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label148.Location = New System.Drawing.Point(693, 1222)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(149, 15)
        Label148.TabIndex = 367
        Label148.Text = "44. Reporting Senior Address"
        '
        'Label144
        '
        Label144.AutoSize = True
        Label144.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label144.Location = New System.Drawing.Point(613, 1234)
        Label144.Name = "Label144"
        Label144.Size = New System.Drawing.Size(48, 15)
        Label144.TabIndex = 361
        Label144.Text = "Promote"
        '
        'Label143
        '
        Label143.AutoSize = True
        Label143.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label143.Location = New System.Drawing.Point(619, 1219)
        Label143.Name = "Label143"
        Label143.Size = New System.Drawing.Size(33, 15)
        Label143.TabIndex = 360
        Label143.Text = "Early"
        '
        'Label142
        '
        Label142.AutoSize = True
        Label142.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label142.Location = New System.Drawing.Point(523, 1234)
        Label142.Name = "Label142"
        Label142.Size = New System.Drawing.Size(48, 15)
        Label142.TabIndex = 359
        Label142.Text = "Promote"
        '
        'Label141
        '
        Label141.AutoSize = True
        Label141.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label141.Location = New System.Drawing.Point(523, 1219)
        Label141.Name = "Label141"
        Label141.Size = New System.Drawing.Size(34, 15)
        Label141.TabIndex = 358
        Label141.Text = "Must"
        '
        'Label140
        '
        Label140.AutoSize = True
        Label140.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label140.Location = New System.Drawing.Point(418, 1225)
        Label140.Name = "Label140"
        Label140.Size = New System.Drawing.Size(62, 15)
        Label140.TabIndex = 357
        Label140.Text = "Promotable"
        '
        'Label139
        '
        Label139.AutoSize = True
        Label139.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label139.Location = New System.Drawing.Point(318, 1225)
        Label139.Name = "Label139"
        Label139.Size = New System.Drawing.Size(62, 15)
        Label139.TabIndex = 356
        Label139.Text = "Progressing"
        '
        'Label138
        '
        Label138.AutoSize = True
        Label138.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label138.Location = New System.Drawing.Point(223, 1234)
        Label138.Name = "Label138"
        Label138.Size = New System.Drawing.Size(52, 15)
        Label138.TabIndex = 355
        Label138.Text = "Problems"
        '
        'Label137
        '
        Label137.AutoSize = True
        Label137.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label137.Location = New System.Drawing.Point(223, 1219)
        Label137.Name = "Label137"
        Label137.Size = New System.Drawing.Size(57, 15)
        Label137.TabIndex = 354
        Label137.Text = "Significant"
        '
        'Label136
        '
        Label136.AutoSize = True
        Label136.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label136.Location = New System.Drawing.Point(139, 1225)
        Label136.Name = "Label136"
        Label136.Size = New System.Drawing.Size(33, 15)
        Label136.TabIndex = 353
        Label136.Text = "NOB"
        '
        'cbCStatementNo
        '
        cbCStatementNo.AutoSize = True
        cbCStatementNo.Location = New System.Drawing.Point(894, 1385)
        cbCStatementNo.Name = "cbCStatementNo"
        cbCStatementNo.Size = New System.Drawing.Size(15, 14)
        cbCStatementNo.TabIndex = 40
        cbCStatementNo.UseVisualStyleBackColor = True
        '
        'cbCStatementYes
        '
        cbCStatementYes.AutoSize = True
        cbCStatementYes.Location = New System.Drawing.Point(653, 1385)
        cbCStatementYes.Name = "cbCStatementYes"
        cbCStatementYes.Size = New System.Drawing.Size(15, 14)
        cbCStatementYes.TabIndex = 39
        cbCStatementYes.UseVisualStyleBackColor = True
        '
        'Label135
        '
        Label135.AutoSize = True
        Label135.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label135.Location = New System.Drawing.Point(703, 1384)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(188, 15)
        Label135.TabIndex = 350
        Label135.Text = "I do not intend to submit a statement."
        '
        'Label134
        '
        Label134.AutoSize = True
        Label134.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label134.Location = New System.Drawing.Point(497, 1384)
        Label134.Name = "Label134"
        Label134.Size = New System.Drawing.Size(154, 15)
        Label134.TabIndex = 349
        Label134.Text = "I intend to submit a statement."
        '
        'Label133
        '
        Label133.AutoSize = True
        Label133.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label133.Location = New System.Drawing.Point(497, 1366)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(305, 15)
        Label133.TabIndex = 348
        Label133.Text = "performance, and understand my right to submit a statement."""
        '
        'Label132
        '
        Label132.AutoSize = True
        Label132.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label132.Location = New System.Drawing.Point(497, 1350)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(406, 15)
        Label132.TabIndex = 347
        Label132.Text = "46. Signature of Individual Evaluated. ""I have seen this report, been apprised o" & _
            "f my"
        '
        'Label128
        '
        Label128.AutoSize = True
        Label128.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label128.Location = New System.Drawing.Point(4, 1320)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(71, 15)
        Label128.TabIndex = 344
        Label128.Text = "SUMMARY"
        '
        'Label129
        '
        Label129.AutoSize = True
        Label129.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label129.Location = New System.Drawing.Point(4, 1305)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(22, 15)
        Label129.TabIndex = 343
        Label129.Text = "43."
        '
        'Label127
        '
        Label127.AutoSize = True
        Label127.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label127.Location = New System.Drawing.Point(4, 1278)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(79, 15)
        Label127.TabIndex = 342
        Label127.Text = "INDIVIDUAL"
        '
        'Label126
        '
        Label126.AutoSize = True
        Label126.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label126.Location = New System.Drawing.Point(4, 1263)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(22, 15)
        Label126.TabIndex = 341
        Label126.Text = "42."
        '
        'Label125
        '
        Label125.AutoSize = True
        Label125.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label125.Location = New System.Drawing.Point(4, 1234)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(90, 15)
        Label125.TabIndex = 340
        Label125.Text = "Recommendation"
        '
        'Label124
        '
        Label124.AutoSize = True
        Label124.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label124.Location = New System.Drawing.Point(20, 1219)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(58, 15)
        Label124.TabIndex = 339
        Label124.Text = "Promotion"
        '
        'coCCommentsPitch
        '
        coCCommentsPitch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        coCCommentsPitch.FormattingEnabled = True
        coCCommentsPitch.Items.AddRange(New Object() {"10 Point", "12 Point"})
        coCCommentsPitch.Location = New System.Drawing.Point(848, 683)
        coCCommentsPitch.Name = "coCCommentsPitch"
        coCCommentsPitch.Size = New System.Drawing.Size(105, 21)
        coCCommentsPitch.TabIndex = 20
        '
        'Label122
        '
        Label122.AutoSize = True
        Label122.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label122.Location = New System.Drawing.Point(4, 675)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(380, 15)
        Label122.TabIndex = 336
        Label122.Text = "Font must be 10 or 12 Pitch (10 or 12 point) only. Use upper and lower case."
        '
        'Label121
        '
        Label121.AutoSize = True
        Label121.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label121.Location = New System.Drawing.Point(4, 660)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(881, 15)
        Label121.TabIndex = 335
        Label121.Text = "41. COMMENTS ON PERFORMANCE: * All 1.0 marks, three 2.0 marks, and 2.0 marks in B" & _
            "lock 37 must be specifically substantiated in comments. Comments must be verifia" & _
            "ble."
        '
        'tbCRecommendB
        '
        tbCRecommendB.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCRecommendB.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCRecommendB.Location = New System.Drawing.Point(789, 589)
        tbCRecommendB.Multiline = True
        tbCRecommendB.Name = "tbCRecommendB"
        tbCRecommendB.Size = New System.Drawing.Size(123, 50)
        tbCRecommendB.TabIndex = 18
        '
        'tbCRecommendA
        '
        tbCRecommendA.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCRecommendA.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCRecommendA.Location = New System.Drawing.Point(602, 589)
        tbCRecommendA.Multiline = True
        tbCRecommendA.Name = "tbCRecommendA"
        tbCRecommendA.Size = New System.Drawing.Size(123, 50)
        tbCRecommendA.TabIndex = 17
        '
        'tbCIndTraitAvg
        '
        tbCIndTraitAvg.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCIndTraitAvg.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCIndTraitAvg.Location = New System.Drawing.Point(128, 1432)
        tbCIndTraitAvg.Name = "tbCIndTraitAvg"
        tbCIndTraitAvg.Size = New System.Drawing.Size(85, 19)
        tbCIndTraitAvg.TabIndex = 331
        tbCIndTraitAvg.TabStop = False
        '
        'Label112
        '
        Label112.AutoSize = True
        Label112.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label112.Location = New System.Drawing.Point(4, 624)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(376, 15)
        Label112.TabIndex = 325
        Label112.Text = "LCPO, DEPT CPO, SEA, CMC"
        '
        'Label113
        '
        Label113.AutoSize = True
        Label113.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label113.Location = New System.Drawing.Point(4, 605)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(393, 15)
        Label113.TabIndex = 324
        Label113.Text = "Recommendations may be for competitive schools or duty assignments such as: "
        '
        'Label114
        '
        Label114.AutoSize = True
        Label114.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label114.Location = New System.Drawing.Point(4, 588)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(485, 15)
        Label114.TabIndex = 323
        Label114.Text = "40. I recommend screening this individual for next career milestone(s) as follows" & _
            ": (maximum of two)"
        '
        'Label111
        '
        Label111.AutoSize = True
        Label111.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label111.Location = New System.Drawing.Point(2, 1557)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(407, 14)
        Label111.TabIndex = 322
        Label111.Text = "NAVPERS 1616/27 (08-10) FOR OFFICIAL USE ONLY - PRIVACY ACT SENSITIVE"
        '
        'Label107
        '
        Label107.AutoSize = True
        Label107.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label107.Location = New System.Drawing.Point(650, 393)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(9, 85)
        Label107.TabIndex = 319
        Label107.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'Label110
        '
        Label110.AutoSize = True
        Label110.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label110.Location = New System.Drawing.Point(357, 393)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(9, 85)
        Label110.TabIndex = 316
        Label110.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'cbCTeam5
        '
        cbCTeam5.AutoSize = True
        cbCTeam5.Location = New System.Drawing.Point(941, 373)
        cbCTeam5.Name = "cbCTeam5"
        cbCTeam5.Size = New System.Drawing.Size(15, 14)
        cbCTeam5.TabIndex = 16
        cbCTeam5.UseVisualStyleBackColor = True
        '
        'cbCTeam2
        '
        cbCTeam2.AutoSize = True
        cbCTeam2.Location = New System.Drawing.Point(394, 373)
        cbCTeam2.Name = "cbCTeam2"
        cbCTeam2.Size = New System.Drawing.Size(15, 14)
        cbCTeam2.TabIndex = 13
        cbCTeam2.UseVisualStyleBackColor = True
        '
        'cbCTeam4
        '
        cbCTeam4.AutoSize = True
        cbCTeam4.Location = New System.Drawing.Point(696, 373)
        cbCTeam4.Name = "cbCTeam4"
        cbCTeam4.Size = New System.Drawing.Size(15, 14)
        cbCTeam4.TabIndex = 15
        cbCTeam4.UseVisualStyleBackColor = True
        '
        'cbCTeam3
        '
        cbCTeam3.AutoSize = True
        cbCTeam3.Location = New System.Drawing.Point(631, 373)
        cbCTeam3.Name = "cbCTeam3"
        cbCTeam3.Size = New System.Drawing.Size(15, 14)
        cbCTeam3.TabIndex = 14
        cbCTeam3.UseVisualStyleBackColor = True
        '
        'cbCTeam1
        '
        cbCTeam1.AutoSize = True
        cbCTeam1.Location = New System.Drawing.Point(338, 373)
        cbCTeam1.Name = "cbCTeam1"
        cbCTeam1.Size = New System.Drawing.Size(15, 14)
        cbCTeam1.TabIndex = 12
        cbCTeam1.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Label104.AutoSize = True
        Label104.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label104.Location = New System.Drawing.Point(77, 372)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(33, 15)
        Label104.TabIndex = 312
        Label104.Text = "NOB"
        '
        'cbCTeamNOB
        '
        cbCTeamNOB.AutoSize = True
        cbCTeamNOB.Location = New System.Drawing.Point(116, 373)
        cbCTeamNOB.Name = "cbCTeamNOB"
        cbCTeamNOB.Size = New System.Drawing.Size(15, 14)
        cbCTeamNOB.TabIndex = 11
        cbCTeamNOB.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Label98.AutoSize = True
        Label98.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label98.Location = New System.Drawing.Point(715, 152)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(241, 99)
        Label98.TabIndex = 294
        Label98.Text = "- Actively facilitates information exchange," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  idea sharing and diversity of opinion." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Actively uses Chief’s Mess as an open" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  forum to discuss, plan, and act on command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  issues." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Energizes communication flow up and down" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  the chain of command."
        '
        'Label79
        '
        Label79.AutoSize = True
        Label79.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label79.Location = New System.Drawing.Point(381, -664)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(67, 15)
        Label79.TabIndex = 293
        Label79.Text = "  equipment."
        '
        'Label80
        '
        Label80.AutoSize = True
        Label80.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label80.Location = New System.Drawing.Point(381, -692)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(150, 15)
        Label80.TabIndex = 292
        Label80.Text = "- Clear, timely communicator."
        '
        'Label81
        '
        Label81.AutoSize = True
        Label81.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label81.Location = New System.Drawing.Point(381, -678)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(168, 15)
        Label81.TabIndex = 291
        Label81.Text = "- Ensures safety of personnel and"
        '
        'Label82
        '
        Label82.AutoSize = True
        Label82.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label82.Location = New System.Drawing.Point(381, -706)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(190, 15)
        Label82.TabIndex = 290
        Label82.Text = "- Performs well in stressful situations."
        '
        'Label83
        '
        Label83.AutoSize = True
        Label83.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.Location = New System.Drawing.Point(381, -720)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(144, 15)
        Label83.TabIndex = 289
        Label83.Text = "  support command mission."
        '
        'Label84
        '
        Label84.AutoSize = True
        Label84.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label84.Location = New System.Drawing.Point(381, -735)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(201, 15)
        Label84.TabIndex = 288
        Label84.Text = "- Sets/achieves useful, realistic goals that"
        '
        'Label85
        '
        Label85.AutoSize = True
        Label85.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label85.Location = New System.Drawing.Point(381, -763)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(235, 15)
        Label85.TabIndex = 287
        Label85.Text = "- Organizes successfully, implementing process"
        '
        'Label86
        '
        Label86.AutoSize = True
        Label86.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label86.Location = New System.Drawing.Point(381, -749)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(161, 15)
        Label86.TabIndex = 286
        Label86.Text = "  improvements and efficiencies."
        '
        'Label87
        '
        Label87.AutoSize = True
        Label87.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label87.Location = New System.Drawing.Point(381, -777)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(77, 15)
        Label87.TabIndex = 285
        Label87.Text = "  subordinates."
        '
        'Label88
        '
        Label88.AutoSize = True
        Label88.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label88.Location = New System.Drawing.Point(381, -791)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(233, 15)
        Label88.TabIndex = 284
        Label88.Text = "- Effectively stimulates growth/development in"
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label69.Location = New System.Drawing.Point(381, -602)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(67, 15)
        Label69.TabIndex = 283
        Label69.Text = "  equipment."
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label70.Location = New System.Drawing.Point(381, -630)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(150, 15)
        Label70.TabIndex = 282
        Label70.Text = "- Clear, timely communicator."
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label71.Location = New System.Drawing.Point(381, -616)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(168, 15)
        Label71.TabIndex = 281
        Label71.Text = "- Ensures safety of personnel and"
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label72.Location = New System.Drawing.Point(381, -644)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(190, 15)
        Label72.TabIndex = 280
        Label72.Text = "- Performs well in stressful situations."
        '
        'Label73
        '
        Label73.AutoSize = True
        Label73.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label73.Location = New System.Drawing.Point(381, -658)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(144, 15)
        Label73.TabIndex = 279
        Label73.Text = "  support command mission."
        '
        'Label74
        '
        Label74.AutoSize = True
        Label74.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label74.Location = New System.Drawing.Point(381, -673)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(201, 15)
        Label74.TabIndex = 278
        Label74.Text = "- Sets/achieves useful, realistic goals that"
        '
        'Label75
        '
        Label75.AutoSize = True
        Label75.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label75.Location = New System.Drawing.Point(381, -701)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(235, 15)
        Label75.TabIndex = 277
        Label75.Text = "- Organizes successfully, implementing process"
        '
        'Label76
        '
        Label76.AutoSize = True
        Label76.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label76.Location = New System.Drawing.Point(381, -687)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(161, 15)
        Label76.TabIndex = 276
        Label76.Text = "  improvements and efficiencies."
        '
        'Label77
        '
        Label77.AutoSize = True
        Label77.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label77.Location = New System.Drawing.Point(381, -715)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(77, 15)
        Label77.TabIndex = 275
        Label77.Text = "  subordinates."
        '
        'Label78
        '
        Label78.AutoSize = True
        Label78.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label78.Location = New System.Drawing.Point(381, -729)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(233, 15)
        Label78.TabIndex = 274
        Label78.Text = "- Effectively stimulates growth/development in"
    End Sub
End Class
