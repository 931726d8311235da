Partial Class NF_FitRep
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()



        '
        'Label119
        '
        Label119.TabIndex = 400
        Label119.Text = "  below standards compared to"
        '
        'Label120
        '
        Label120.AutoSize = True
        Label120.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label120.Location = New System.Drawing.Point(135, 515)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(127, 15)
        Label120.TabIndex = 399
        Label120.Text = "  others of same rank and"
        '
        'Label181
        '
        Label181.AutoSize = True
        Label181.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label181.Location = New System.Drawing.Point(135, 487)
        Label181.Name = "Label181"
        Label181.Size = New System.Drawing.Size(156, 15)
        Label181.TabIndex = 398
        Label181.Text = "- Warfare skills in specialty are"
        '
        'Label182
        '
        Label182.AutoSize = True
        Label182.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label182.Location = New System.Drawing.Point(135, 473)
        Label182.Name = "Label182"
        Label182.Size = New System.Drawing.Size(77, 15)
        Label182.TabIndex = 397
        Label182.Text = "  employment."
        '
        'Label117
        '
        Label117.AutoSize = True
        Label117.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label117.Location = New System.Drawing.Point(4, 495)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(50, 15)
        Label117.TabIndex = 396
        Label117.Text = "systems."
        '
        'Label115
        '
        Label115.AutoSize = True
        Label115.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label115.Location = New System.Drawing.Point(4, 480)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(127, 15)
        Label115.TabIndex = 395
        Label115.Text = "employment of weapons"
        '
        'Label116
        '
        Label116.AutoSize = True
        Label116.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label116.Location = New System.Drawing.Point(4, 466)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(90, 15)
        Label116.TabIndex = 394
        Label116.Text = "Basic and tactical"
        '
        'tbFRSInfo
        '
        tbFRSInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbFRSInfo.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbFRSInfo.Location = New System.Drawing.Point(4, 1518)
        tbFRSInfo.MaxLength = 71
        tbFRSInfo.Name = "tbFRSInfo"
        tbFRSInfo.Size = New System.Drawing.Size(798, 17)
        tbFRSInfo.TabIndex = 41
        '
        'tbFSumGrpAvg
        '
        tbFSumGrpAvg.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbFSumGrpAvg.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbFSumGrpAvg.Location = New System.Drawing.Point(380, 1432)
        tbFSumGrpAvg.MaxLength = 28
        tbFSumGrpAvg.Name = "tbFSumGrpAvg"
        tbFSumGrpAvg.Size = New System.Drawing.Size(93, 19)
        tbFSumGrpAvg.TabIndex = 393
        '
        'tbFRSAddress
        '
        tbFRSAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbFRSAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbFRSAddress.Location = New System.Drawing.Point(688, 1240)
        tbFRSAddress.Multiline = True
        tbFRSAddress.Name = "tbFRSAddress"
        tbFRSAddress.Size = New System.Drawing.Size(267, 96)
        tbFRSAddress.TabIndex = 36
        '
        'tbFSummaryEP
        '
        tbFSummaryEP.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbFSummaryEP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbFSummaryEP.Location = New System.Drawing.Point(608, 1309)
        tbFSummaryEP.Name = "tbFSummaryEP"
        tbFSummaryEP.Size = New System.Drawing.Size(56, 19)
        tbFSummaryEP.TabIndex = 33
        '
        'tbFSummaryMP
        '
        tbFSummaryMP.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbFSummaryMP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbFSummaryMP.Location = New System.Drawing.Point(512, 1309)
        tbFSummaryMP.Name = "tbFSummaryMP"
        tbFSummaryMP.Size = New System.Drawing.Size(56, 19)
        tbFSummaryMP.TabIndex = 32
        '
        'tbFSummaryProm
        '
        tbFSummaryProm.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbFSummaryProm.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbFSummaryProm.Location = New System.Drawing.Point(417, 1309)
        tbFSummaryProm.Name = "tbFSummaryProm"
        tbFSummaryProm.Size = New System.Drawing.Size(56, 19)
        tbFSummaryProm.TabIndex = 31
        '
        'tbFSummaryProg
        '
        tbFSummaryProg.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbFSummaryProg.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbFSummaryProg.Location = New System.Drawing.Point(322, 1309)
        tbFSummaryProg.Name = "tbFSummaryProg"
        tbFSummaryProg.Size = New System.Drawing.Size(56, 19)
        tbFSummaryProg.TabIndex = 30
        '
        'tbFSummarySP
        '
        tbFSummarySP.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbFSummarySP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbFSummarySP.Location = New System.Drawing.Point(223, 1309)
        tbFSummarySP.Name = "tbFSummarySP"
        tbFSummarySP.Size = New System.Drawing.Size(56, 19)
        tbFSummarySP.TabIndex = 29
        '
        'cbFPromRecEP
        '
        cbFPromRecEP.AutoSize = True
        cbFPromRecEP.Location = New System.Drawing.Point(630, 1271)
        cbFPromRecEP.Name = "cbFPromRecEP"
        cbFPromRecEP.Size = New System.Drawing.Size(15, 14)
        cbFPromRecEP.TabIndex = 28
        cbFPromRecEP.UseVisualStyleBackColor = True
        '
        'cbFPromRecMP
        '
        cbFPromRecMP.AutoSize = True
        cbFPromRecMP.Location = New System.Drawing.Point(535, 1271)
        cbFPromRecMP.Name = "cbFPromRecMP"
        cbFPromRecMP.Size = New System.Drawing.Size(15, 14)
        cbFPromRecMP.TabIndex = 27
        cbFPromRecMP.UseVisualStyleBackColor = True
        '
        'cbFPromRecProm
        '
        cbFPromRecProm.AutoSize = True
        cbFPromRecProm.Location = New System.Drawing.Point(438, 1271)
        cbFPromRecProm.Name = "cbFPromRecProm"
        cbFPromRecProm.Size = New System.Drawing.Size(15, 14)
        cbFPromRecProm.TabIndex = 26
        cbFPromRecProm.UseVisualStyleBackColor = True
        '
        'cbFPromRecProg
        '
        cbFPromRecProg.AutoSize = True
        cbFPromRecProg.Location = New System.Drawing.Point(341, 1271)
        cbFPromRecProg.Name = "cbFPromRecProg"
        cbFPromRecProg.Size = New System.Drawing.Size(15, 14)
        cbFPromRecProg.TabIndex = 25
        cbFPromRecProg.UseVisualStyleBackColor = True
        '
        'cbFPromRecSP
        '
        cbFPromRecSP.AutoSize = True
        cbFPromRecSP.Location = New System.Drawing.Point(243, 1271)
        cbFPromRecSP.Name = "cbFPromRecSP"
        cbFPromRecSP.Size = New System.Drawing.Size(15, 14)
        cbFPromRecSP.TabIndex = 24
        cbFPromRecSP.UseVisualStyleBackColor = True
        '
        'cbFPromRecNOB
        '
        cbFPromRecNOB.AutoSize = True
        cbFPromRecNOB.Location = New System.Drawing.Point(148, 1271)
        cbFPromRecNOB.Name = "cbFPromRecNOB"
        cbFPromRecNOB.Size = New System.Drawing.Size(15, 14)
        cbFPromRecNOB.TabIndex = 23
        cbFPromRecNOB.UseVisualStyleBackColor = True
        '
        'tbFComments
        '
        tbFComments.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbFComments.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbFComments.Location = New System.Drawing.Point(16, 715)
        tbFComments.MaxLength = 2500
        tbFComments.Multiline = True
        tbFComments.Name = "tbFComments"
        tbFComments.Size = New System.Drawing.Size(926, 484)
        tbFComments.TabIndex = 21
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
        'cbFStatementNo
        '
        cbFStatementNo.AutoSize = True
        cbFStatementNo.Location = New System.Drawing.Point(894, 1385)
        cbFStatementNo.Name = "cbFStatementNo"
        cbFStatementNo.Size = New System.Drawing.Size(15, 14)
        cbFStatementNo.TabIndex = 40
        cbFStatementNo.UseVisualStyleBackColor = True
        '
        'cbFStatementYes
        '
        cbFStatementYes.AutoSize = True
        cbFStatementYes.Location = New System.Drawing.Point(653, 1385)
        cbFStatementYes.Name = "cbFStatementYes"
        cbFStatementYes.Size = New System.Drawing.Size(15, 14)
        cbFStatementYes.TabIndex = 39
        cbFStatementYes.UseVisualStyleBackColor = True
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
        'coFCommentsPitch
        '
        coFCommentsPitch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        coFCommentsPitch.FormattingEnabled = True
        coFCommentsPitch.Items.AddRange(New Object() {"10 Point", "12 Point"})
        coFCommentsPitch.Location = New System.Drawing.Point(848, 683)
        coFCommentsPitch.Name = "coFCommentsPitch"
        coFCommentsPitch.Size = New System.Drawing.Size(105, 21)
        coFCommentsPitch.TabIndex = 20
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
            "lock 34 must be specifically substantiated in comments. Comments must be verifia" & _
            "ble."
        '
        'tbFRecommendB
        '
        tbFRecommendB.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbFRecommendB.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbFRecommendB.Location = New System.Drawing.Point(789, 589)
        tbFRecommendB.Multiline = True
        tbFRecommendB.Name = "tbFRecommendB"
        tbFRecommendB.Size = New System.Drawing.Size(123, 50)
        tbFRecommendB.TabIndex = 18
        '
        'tbFRecommendA
        '
        tbFRecommendA.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbFRecommendA.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbFRecommendA.Location = New System.Drawing.Point(602, 589)
        tbFRecommendA.Multiline = True
        tbFRecommendA.Name = "tbFRecommendA"
        tbFRecommendA.Size = New System.Drawing.Size(123, 50)
        tbFRecommendA.TabIndex = 17
        '
        'tbFIndTraitAvg
        '
        tbFIndTraitAvg.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbFIndTraitAvg.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbFIndTraitAvg.Location = New System.Drawing.Point(128, 1432)
        tbFIndTraitAvg.Name = "tbFIndTraitAvg"
        tbFIndTraitAvg.Size = New System.Drawing.Size(85, 19)
        tbFIndTraitAvg.TabIndex = 331
        tbFIndTraitAvg.TabStop = False
        '
        'Label112
        '
        Label112.AutoSize = True
        Label112.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label112.Location = New System.Drawing.Point(4, 624)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(376, 15)
        Label112.TabIndex = 325
        Label112.Text = "SCP, Dept Head, XO, OIC, CO, Major Command, War College,  PG School."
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
        Label111.Text = "NAVPERS 1610/2 (11-11) FOR OFFICIAL USE ONLY - PRIVACY ACT SENSITIVE"
        '
        'Label105
        '
        Label105.AutoSize = True
        Label105.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label105.Location = New System.Drawing.Point(650, 461)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(14, 15)
        Label105.TabIndex = 321
        Label105.Text = "- "
        '
        'Label106
        '
        Label106.AutoSize = True
        Label106.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label106.Location = New System.Drawing.Point(650, 431)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(14, 15)
        Label106.TabIndex = 320
        Label106.Text = "- "
        '
        'Label107
        '
        Label107.AutoSize = True
        Label107.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label107.Location = New System.Drawing.Point(650, 402)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(14, 15)
        Label107.TabIndex = 319
        Label107.Text = "- "
        '
        'Label108
        '
        Label108.AutoSize = True
        Label108.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label108.Location = New System.Drawing.Point(357, 461)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(14, 15)
        Label108.TabIndex = 318
        Label108.Text = "- "
        '
        'Label109
        '
        Label109.AutoSize = True
        Label109.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label109.Location = New System.Drawing.Point(357, 431)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(14, 15)
        Label109.TabIndex = 317
        Label109.Text = "- "
        '
        'Label110
        '
        Label110.AutoSize = True
        Label110.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label110.Location = New System.Drawing.Point(357, 402)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(14, 15)
        Label110.TabIndex = 316
        Label110.Text = "- "
        '
        'cbFLead5
        '
        cbFLead5.AutoSize = True
        cbFLead5.Location = New System.Drawing.Point(941, 373)
        cbFLead5.Name = "cbFLead5"
        cbFLead5.Size = New System.Drawing.Size(15, 14)
        cbFLead5.TabIndex = 16
        cbFLead5.UseVisualStyleBackColor = True
        '
        'cbFLead2
        '
        cbFLead2.AutoSize = True
        cbFLead2.Location = New System.Drawing.Point(394, 373)
        cbFLead2.Name = "cbFLead2"
        cbFLead2.Size = New System.Drawing.Size(15, 14)
        cbFLead2.TabIndex = 13
        cbFLead2.UseVisualStyleBackColor = True
        '
        'cbFLead4
        '
        cbFLead4.AutoSize = True
        cbFLead4.Location = New System.Drawing.Point(696, 373)
        cbFLead4.Name = "cbFLead4"
        cbFLead4.Size = New System.Drawing.Size(15, 14)
        cbFLead4.TabIndex = 15
        cbFLead4.UseVisualStyleBackColor = True
        '
        'cbFLead3
        '
        cbFLead3.AutoSize = True
        cbFLead3.Location = New System.Drawing.Point(631, 373)
        cbFLead3.Name = "cbFLead3"
        cbFLead3.Size = New System.Drawing.Size(15, 14)
        cbFLead3.TabIndex = 14
        cbFLead3.UseVisualStyleBackColor = True
        '
        'cbFLead1
        '
        cbFLead1.AutoSize = True
        cbFLead1.Location = New System.Drawing.Point(338, 373)
        cbFLead1.Name = "cbFLead1"
        cbFLead1.Size = New System.Drawing.Size(15, 14)
        cbFLead1.TabIndex = 12
        cbFLead1.UseVisualStyleBackColor = True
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
        'cbFLeadNOB
        '
        cbFLeadNOB.AutoSize = True
        cbFLeadNOB.Location = New System.Drawing.Point(116, 373)
        cbFLeadNOB.Name = "cbFLeadNOB"
        cbFLeadNOB.Size = New System.Drawing.Size(15, 14)
        cbFLeadNOB.TabIndex = WM_SETREDRAW
        cbFLeadNOB.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Label99.AutoSize = True
        Label99.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label99.Location = New System.Drawing.Point(715, 353)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(146, 15)
        Label99.TabIndex = 308
        Label99.Text = "  professional lives of others."
        '
        'Label100
        '
        Label100.AutoSize = True
        Label100.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label100.Location = New System.Drawing.Point(715, 325)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(148, 15)
        Label100.TabIndex = 307
        Label100.Text = "  maintains top safety record."
        '
        'Label101
        '
        Label101.AutoSize = True
        Label101.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label101.Location = New System.Drawing.Point(715, 339)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(198, 15)
        Label101.TabIndex = 306
        Label101.Text = "- Constantly improves the personal and"
        '
        'Label102
        '
        Label102.AutoSize = True
        Label102.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label102.Location = New System.Drawing.Point(715, 311)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(198, 15)
        Label102.TabIndex = 305
        Label102.Text = "- Makes subordinates safety-conscious,"
        '
        'Label103
        '
        Label103.AutoSize = True
        Label103.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label103.Location = New System.Drawing.Point(715, 297)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(144, 15)
        Label103.TabIndex = 304
        Label103.Text = "- Exceptional communicator."
        '
        'Label89
        '
        Label89.AutoSize = True
        Label89.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.Location = New System.Drawing.Point(715, 282)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(158, 15)
        Label89.TabIndex = 303
        Label89.Text = "  challenges and inspires others."
        '
        'Label90
        '
        Label90.AutoSize = True
        Label90.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label90.Location = New System.Drawing.Point(715, 254)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(190, 15)
        Label90.TabIndex = 302
        Label90.Text = "  further command mission and vision."
        '
        'Label91
        '
        Label91.AutoSize = True
        Label91.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label91.Location = New System.Drawing.Point(715, 268)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(167, 15)
        Label91.TabIndex = 301
        Label91.Text = "- Perseveres through the toughest"
        '
        'Label92
        '
        Label92.AutoSize = True
        Label92.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label92.Location = New System.Drawing.Point(715, 240)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(196, 15)
        Label92.TabIndex = 300
        Label92.Text = "- Leadership achievements dramatically"
        '
        'Label93
        '
        Label93.AutoSize = True
        Label93.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label93.Location = New System.Drawing.Point(715, 226)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(69, 15)
        Label93.TabIndex = 299
        Label93.Text = "  efficiencies."
        '
        'Label94
        '
        Label94.AutoSize = True
        Label94.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label94.Location = New System.Drawing.Point(715, 211)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(188, 15)
        Label94.TabIndex = 298
        Label94.Text = "  develops process improvements and"
        '
        'Label95
        '
        Label95.AutoSize = True
        Label95.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label95.Location = New System.Drawing.Point(715, 183)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(98, 15)
        Label95.TabIndex = 297
        Label95.Text = "  and development."
        '
        'Label96
        '
        Label96.AutoSize = True
        Label96.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label96.Location = New System.Drawing.Point(715, 197)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(172, 15)
        Label96.TabIndex = 296
        Label96.Text = "- Superb organizer, great foresight,"
        '
        'Label97
        '
        Label97.AutoSize = True
        Label97.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label97.Location = New System.Drawing.Point(715, 169)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(214, 15)
        Label97.TabIndex = 295
        Label97.Text = "  subordinates reach highest level of growth"
        '
        'Label98
        '
        Label98.AutoSize = True
        Label98.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label98.Location = New System.Drawing.Point(715, 155)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(164, 15)
        Label98.TabIndex = 294
        Label98.Text = "- Inspiring motivator and trainer,"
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
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label44.Location = New System.Drawing.Point(413, 282)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(67, 15)
        Label44.TabIndex = 273
        Label44.Text = "  equipment."
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.Location = New System.Drawing.Point(413, 254)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(150, 15)
        Label45.TabIndex = 272
        Label45.Text = "- Clear, timely communicator."
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label46.Location = New System.Drawing.Point(413, 268)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(168, 15)
        Label46.TabIndex = 271
        Label46.Text = "- Ensures safety of personnel and"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.Location = New System.Drawing.Point(413, 240)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(190, 15)
        Label62.TabIndex = 270
        Label62.Text = "- Performs well in stressful situations."
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.Location = New System.Drawing.Point(413, 226)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(144, 15)
        Label63.TabIndex = 269
        Label63.Text = "  support command mission."
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label64.Location = New System.Drawing.Point(413, 211)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(201, 15)
        Label64.TabIndex = 268
        Label64.Text = "- Sets/achieves useful, realistic goals that"
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label65.Location = New System.Drawing.Point(413, 183)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(235, 15)
        Label65.TabIndex = 267
        Label65.Text = "- Organizes successfully, implementing process"
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
