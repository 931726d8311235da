Partial Class NF_FitRep
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Label361
        '
        Me.Label361.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.Location = New System.Drawing.Point(657, 582)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(220, 16)
        Me.Label361.TabIndex = 60
        Me.Label361.Text = "32. Signature of Individual Counseled"
        '
        'tbFCounselor
        '
        Me.tbFCounselor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFCounselor.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFCounselor.Location = New System.Drawing.Point(455, 603)
        Me.tbFCounselor.MaxLength = 20
        Me.tbFCounselor.Name = "tbFCounselor"
        Me.tbFCounselor.Size = New System.Drawing.Size(194, 19)
        Me.tbFCounselor.TabIndex = 34
        '
        'tbFPrimaryDuty
        '
        Me.tbFPrimaryDuty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFPrimaryDuty.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFPrimaryDuty.Location = New System.Drawing.Point(16, 482)
        Me.tbFPrimaryDuty.MaxLength = 14
        Me.tbFPrimaryDuty.Name = "tbFPrimaryDuty"
        Me.tbFPrimaryDuty.Size = New System.Drawing.Size(172, 24)
        Me.tbFPrimaryDuty.TabIndex = 31
        '
        'tbFDuties
        '
        Me.tbFDuties.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFDuties.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFDuties.Location = New System.Drawing.Point(11, 487)
        Me.tbFDuties.MaxLength = 500
        Me.tbFDuties.Multiline = True
        Me.tbFDuties.Name = "tbFDuties"
        Me.tbFDuties.Size = New System.Drawing.Size(910, 87)
        Me.tbFDuties.TabIndex = 32
        '
        'tbFRSUIC
        '
        Me.tbFRSUIC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFRSUIC.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFRSUIC.Location = New System.Drawing.Point(687, 311)
        Me.tbFRSUIC.MaxLength = 5
        Me.tbFRSUIC.Name = "tbFRSUIC"
        Me.tbFRSUIC.Size = New System.Drawing.Size(84, 19)
        Me.tbFRSUIC.TabIndex = 28
        '
        'tbFRSTitle
        '
        Me.tbFRSTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFRSTitle.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFRSTitle.Location = New System.Drawing.Point(480, 311)
        Me.tbFRSTitle.MaxLength = 14
        Me.tbFRSTitle.Name = "tbFRSTitle"
        Me.tbFRSTitle.Size = New System.Drawing.Size(193, 19)
        Me.tbFRSTitle.TabIndex = 27
        '
        'tbFRSDesig
        '
        Me.tbFRSDesig.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFRSDesig.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFRSDesig.Location = New System.Drawing.Point(383, 311)
        Me.tbFRSDesig.MaxLength = 5
        Me.tbFRSDesig.Name = "tbFRSDesig"
        Me.tbFRSDesig.Size = New System.Drawing.Size(86, 19)
        Me.tbFRSDesig.TabIndex = 26
        '
        'tbFRSGrade
        '
        Me.tbFRSGrade.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFRSGrade.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFRSGrade.Location = New System.Drawing.Point(294, 311)
        Me.tbFRSGrade.MaxLength = 5
        Me.tbFRSGrade.Name = "tbFRSGrade"
        Me.tbFRSGrade.Size = New System.Drawing.Size(74, 19)
        Me.tbFRSGrade.TabIndex = 25
        '
        'tbFReportingSenior
        '
        Me.tbFReportingSenior.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFReportingSenior.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFReportingSenior.Location = New System.Drawing.Point(12, 311)
        Me.tbFReportingSenior.MaxLength = 18
        Me.tbFReportingSenior.Name = "tbFReportingSenior"
        Me.tbFReportingSenior.Size = New System.Drawing.Size(260, 19)
        Me.tbFReportingSenior.TabIndex = 24
        '
        'tbFPhysicalReadiness
        '
        Me.tbFPhysicalReadiness.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFPhysicalReadiness.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFPhysicalReadiness.Location = New System.Drawing.Point(548, 255)
        Me.tbFPhysicalReadiness.MaxLength = 4
        Me.tbFPhysicalReadiness.Name = "tbFPhysicalReadiness"
        Me.tbFPhysicalReadiness.Size = New System.Drawing.Size(127, 19)
        Me.tbFPhysicalReadiness.TabIndex = 22
        '
        'tbFShipStation
        '
        Me.tbFShipStation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFShipStation.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFShipStation.Location = New System.Drawing.Point(387, 130)
        Me.tbFShipStation.MaxLength = 18
        Me.tbFShipStation.Name = "tbFShipStation"
        Me.tbFShipStation.Size = New System.Drawing.Size(229, 19)
        Me.tbFShipStation.TabIndex = 10
        '
        'tbFRate1
        '
        Me.tbFRate1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFRate1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFRate1.Location = New System.Drawing.Point(438, 68)
        Me.tbFRate1.MaxLength = 5
        Me.tbFRate1.Name = "tbFRate1"
        Me.tbFRate1.Size = New System.Drawing.Size(107, 19)
        Me.tbFRate1.TabIndex = 2
        '
        'tbFDesig1
        '
        Me.tbFDesig1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFDesig1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFDesig1.Location = New System.Drawing.Point(597, 68)
        Me.tbFDesig1.MaxLength = 12
        Me.tbFDesig1.Name = "tbFDesig1"
        Me.tbFDesig1.Size = New System.Drawing.Size(122, 19)
        Me.tbFDesig1.TabIndex = 3
        '
        'tbFUIC
        '
        Me.tbFUIC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFUIC.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFUIC.Location = New System.Drawing.Point(260, 129)
        Me.tbFUIC.MaxLength = 5
        Me.tbFUIC.Name = "tbFUIC"
        Me.tbFUIC.Size = New System.Drawing.Size(91, 19)
        Me.tbFUIC.TabIndex = 9
        '
        'tbFName1
        '
        Me.tbFName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFName1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFName1.Location = New System.Drawing.Point(15, 68)
        Me.tbFName1.MaxLength = 27
        Me.tbFName1.Name = "tbFName1"
        Me.tbFName1.Size = New System.Drawing.Size(389, 19)
        Me.tbFName1.TabIndex = 1
        '
        'tbFAchievements
        '
        Me.tbFAchievements.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFAchievements.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFAchievements.Location = New System.Drawing.Point(11, 371)
        Me.tbFAchievements.MaxLength = 500
        Me.tbFAchievements.Multiline = True
        Me.tbFAchievements.Name = "tbFAchievements"
        Me.tbFAchievements.Size = New System.Drawing.Size(910, 87)
        Me.tbFAchievements.TabIndex = 30
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.Location = New System.Drawing.Point(452, 582)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(87, 16)
        Me.Label362.TabIndex = 59
        Me.Label362.Text = "31. Counselor"
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.Location = New System.Drawing.Point(314, 581)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(118, 16)
        Me.Label363.TabIndex = 56
        Me.Label363.Text = "30. Date Counseled"
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.Location = New System.Drawing.Point(9, 598)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(265, 15)
        Me.Label364.TabIndex = 55
        Me.Label364.Text = "enter 30 and 31 from counseling worksheet, sign 32.)"
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.Location = New System.Drawing.Point(9, 582)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(296, 15)
        Me.Label365.TabIndex = 54
        Me.Label365.Text = "For Mid-Term Counseling Use. (When completing FITREP,"
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.Location = New System.Drawing.Point(9, 466)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(496, 16)
        Me.Label366.TabIndex = 53
        Me.Label366.Text = "29. Primary/Collateral/Watchstanding duties. (Enter primary duty abbreviation in " & _
    "box.)"
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.Location = New System.Drawing.Point(9, 350)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(329, 16)
        Me.Label367.TabIndex = 52
        Me.Label367.Text = "28. Command employment and command achievements."
        '
        'tbFRSSSN
        '
        Me.tbFRSSSN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFRSSSN.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFRSSSN.Location = New System.Drawing.Point(799, 311)
        Me.tbFRSSSN.Mask = "000-00-0000"
        Me.tbFRSSSN.Name = "tbFRSSSN"
        Me.tbFRSSSN.Size = New System.Drawing.Size(138, 19)
        Me.tbFRSSSN.TabIndex = 29
        Me.tbFRSSSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.Location = New System.Drawing.Point(794, 290)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(56, 16)
        Me.Label368.TabIndex = 50
        Me.Label368.Text = "27. SSN"
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.Location = New System.Drawing.Point(684, 290)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(53, 16)
        Me.Label369.TabIndex = 49
        Me.Label369.Text = "26. UIC"
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.Location = New System.Drawing.Point(477, 290)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(55, 16)
        Me.Label370.TabIndex = 8
        Me.Label370.Text = "25. Title"
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.Location = New System.Drawing.Point(380, 290)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(62, 16)
        Me.Label371.TabIndex = 10
        Me.Label371.Text = "24. Desig"
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.Location = New System.Drawing.Point(291, 290)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(64, 16)
        Me.Label372.TabIndex = 8
        Me.Label372.Text = "23. Grade"
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.Location = New System.Drawing.Point(9, 290)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(205, 16)
        Me.Label373.TabIndex = 47
        Me.Label373.Text = "22. Reporting Senior (Last, FI MI)"
        '
        'coFBilletSubcat
        '
        Me.coFBilletSubcat.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coFBilletSubcat.FormattingEnabled = True
        Me.coFBilletSubcat.Location = New System.Drawing.Point(729, 255)
        Me.coFBilletSubcat.MaxLength = 10
        Me.coFBilletSubcat.Name = "coFBilletSubcat"
        Me.coFBilletSubcat.Size = New System.Drawing.Size(174, 26)
        Me.coFBilletSubcat.TabIndex = 23
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.Location = New System.Drawing.Point(726, 233)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(178, 16)
        Me.Label374.TabIndex = 44
        Me.Label374.Text = "21. Billet Subcategory (if any)"
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.Location = New System.Drawing.Point(545, 233)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(137, 16)
        Me.Label375.TabIndex = 42
        Me.Label375.Text = "20. Physical Readiness"
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.Location = New System.Drawing.Point(290, 261)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(94, 16)
        Me.Label376.TabIndex = 40
        Me.Label376.Text = "18. Concurrent"
        '
        'cbFConcurrent
        '
        Me.cbFConcurrent.AutoSize = True
        Me.cbFConcurrent.Location = New System.Drawing.Point(387, 262)
        Me.cbFConcurrent.Name = "cbFConcurrent"
        Me.cbFConcurrent.Size = New System.Drawing.Size(15, 14)
        Me.cbFConcurrent.TabIndex = 21
        Me.cbFConcurrent.UseVisualStyleBackColor = True
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.Location = New System.Drawing.Point(163, 260)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(73, 16)
        Me.Label377.TabIndex = 25
        Me.Label377.Text = "17. Regular"
        '
        'cbFRegular
        '
        Me.cbFRegular.AutoSize = True
        Me.cbFRegular.Location = New System.Drawing.Point(240, 261)
        Me.cbFRegular.Name = "cbFRegular"
        Me.cbFRegular.Size = New System.Drawing.Size(15, 14)
        Me.cbFRegular.TabIndex = 20
        Me.cbFRegular.UseVisualStyleBackColor = True
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.Location = New System.Drawing.Point(127, 233)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(95, 16)
        Me.Label378.TabIndex = 8
        Me.Label378.Text = "Type of Report"
        '
        'cbFNOB
        '
        Me.cbFNOB.AutoSize = True
        Me.cbFNOB.Location = New System.Drawing.Point(91, 261)
        Me.cbFNOB.Name = "cbFNOB"
        Me.cbFNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbFNOB.TabIndex = 19
        Me.cbFNOB.UseVisualStyleBackColor = True
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.Location = New System.Drawing.Point(31, 249)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(46, 16)
        Me.Label379.TabIndex = 37
        Me.Label379.Text = "Report"
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.Location = New System.Drawing.Point(9, 233)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(109, 16)
        Me.Label380.TabIndex = 24
        Me.Label380.Text = "16. Not Observed"
        '
        'dteFToDate
        '
        Me.dteFToDate.CustomFormat = " "
        Me.dteFToDate.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteFToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dteFToDate.Location = New System.Drawing.Point(794, 193)
        Me.dteFToDate.Name = "dteFToDate"
        Me.dteFToDate.Size = New System.Drawing.Size(119, 26)
        Me.dteFToDate.TabIndex = 18
        '
        'dteFFromDate
        '
        Me.dteFFromDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dteFFromDate.CustomFormat = " "
        Me.dteFFromDate.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteFFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dteFFromDate.Location = New System.Drawing.Point(613, 193)
        Me.dteFFromDate.Name = "dteFFromDate"
        Me.dteFFromDate.Size = New System.Drawing.Size(119, 26)
        Me.dteFFromDate.TabIndex = 17
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.Location = New System.Drawing.Point(741, 201)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(49, 16)
        Me.Label381.TabIndex = 35
        Me.Label381.Text = "15. To:"
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.Location = New System.Drawing.Point(545, 200)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(64, 16)
        Me.Label382.TabIndex = 24
        Me.Label382.Text = "14. From:"
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.Location = New System.Drawing.Point(422, 200)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(70, 16)
        Me.Label384.TabIndex = 33
        Me.Label384.Text = "13. Special"
        '
        'cbFSpecial
        '
        Me.cbFSpecial.AutoSize = True
        Me.cbFSpecial.Location = New System.Drawing.Point(504, 202)
        Me.cbFSpecial.Name = "cbFSpecial"
        Me.cbFSpecial.Size = New System.Drawing.Size(15, 14)
        Me.cbFSpecial.TabIndex = 16
        Me.cbFSpecial.UseVisualStyleBackColor = True
        '
        'cbFFrocking
        '
        Me.cbFFrocking.AutoSize = True
        Me.cbFFrocking.Location = New System.Drawing.Point(392, 202)
        Me.cbFFrocking.Name = "cbFFrocking"
        Me.cbFFrocking.Size = New System.Drawing.Size(15, 14)
        Me.cbFFrocking.TabIndex = 15
        Me.cbFFrocking.UseVisualStyleBackColor = True
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.Location = New System.Drawing.Point(280, 184)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(89, 16)
        Me.Label385.TabIndex = 30
        Me.Label385.Text = "Detachment of"
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(280, 200)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(106, 16)
        Me.Label386.TabIndex = 29
        Me.Label386.Text = "Reporting Senior"
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.Location = New System.Drawing.Point(258, 200)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(26, 16)
        Me.Label387.TabIndex = 28
        Me.Label387.Text = "12."
        '
        'cbFDetInd
        '
        Me.cbFDetInd.AutoSize = True
        Me.cbFDetInd.Location = New System.Drawing.Point(240, 202)
        Me.cbFDetInd.Name = "cbFDetInd"
        Me.cbFDetInd.Size = New System.Drawing.Size(15, 14)
        Me.cbFDetInd.TabIndex = 14
        Me.cbFDetInd.UseVisualStyleBackColor = True
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.Location = New System.Drawing.Point(148, 184)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(76, 16)
        Me.Label388.TabIndex = 26
        Me.Label388.Text = "Detachment"
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.Location = New System.Drawing.Point(148, 200)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(79, 16)
        Me.Label389.TabIndex = 25
        Me.Label389.Text = "of Individual"
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.Location = New System.Drawing.Point(127, 200)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(26, 16)
        Me.Label390.TabIndex = 24
        Me.Label390.Text = "11."
        '
        'lblFPeriodic
        '
        Me.lblFPeriodic.AutoSize = True
        Me.lblFPeriodic.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFPeriodic.Location = New System.Drawing.Point(9, 200)
        Me.lblFPeriodic.Name = "lblFPeriodic"
        Me.lblFPeriodic.Size = New System.Drawing.Size(76, 16)
        Me.lblFPeriodic.TabIndex = 23
        Me.lblFPeriodic.Text = "10. Periodic"
        '
        'cbFPeriodic
        '
        Me.cbFPeriodic.AutoSize = True
        Me.cbFPeriodic.Location = New System.Drawing.Point(91, 202)
        Me.cbFPeriodic.Name = "cbFPeriodic"
        Me.cbFPeriodic.Size = New System.Drawing.Size(15, 14)
        Me.cbFPeriodic.TabIndex = 13
        Me.cbFPeriodic.UseVisualStyleBackColor = True
        '
        'lblFRptType
        '
        Me.lblFRptType.AutoSize = True
        Me.lblFRptType.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFRptType.Location = New System.Drawing.Point(9, 167)
        Me.lblFRptType.Name = "lblFRptType"
        Me.lblFRptType.Size = New System.Drawing.Size(130, 16)
        Me.lblFRptType.TabIndex = 7
        Me.lblFRptType.Text = "Occassion for Report"
        '
        'dteFDateReported
        '
        Me.dteFDateReported.CustomFormat = " "
        Me.dteFDateReported.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteFDateReported.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dteFDateReported.Location = New System.Drawing.Point(807, 127)
        Me.dteFDateReported.Name = "dteFDateReported"
        Me.dteFDateReported.Size = New System.Drawing.Size(119, 26)
        Me.dteFDateReported.TabIndex = 12
        '
        'lblFDateReported
        '
        Me.lblFDateReported.AutoSize = True
        Me.lblFDateReported.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFDateReported.Location = New System.Drawing.Point(801, 102)
        Me.lblFDateReported.Name = "lblFDateReported"
        Me.lblFDateReported.Size = New System.Drawing.Size(104, 16)
        Me.lblFDateReported.TabIndex = 10
        Me.lblFDateReported.Text = "9. Date Reported"
        '
        'coFPromotionStatus
        '
        Me.coFPromotionStatus.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coFPromotionStatus.FormattingEnabled = True
        Me.coFPromotionStatus.Location = New System.Drawing.Point(643, 128)
        Me.coFPromotionStatus.MaxLength = 8
        Me.coFPromotionStatus.Name = "coFPromotionStatus"
        Me.coFPromotionStatus.Size = New System.Drawing.Size(116, 26)
        Me.coFPromotionStatus.TabIndex = 11
        '
        'lblFPromotionStatus
        '
        Me.lblFPromotionStatus.AutoSize = True
        Me.lblFPromotionStatus.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFPromotionStatus.Location = New System.Drawing.Point(637, 105)
        Me.lblFPromotionStatus.Name = "lblFPromotionStatus"
        Me.lblFPromotionStatus.Size = New System.Drawing.Size(121, 16)
        Me.lblFPromotionStatus.TabIndex = 19
        Me.lblFPromotionStatus.Text = "8. Promotion Status"
        '
        'lblFType2
        '
        Me.lblFType2.AutoSize = True
        Me.lblFType2.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFType2.Location = New System.Drawing.Point(169, 120)
        Me.lblFType2.Name = "lblFType2"
        Me.lblFType2.Size = New System.Drawing.Size(29, 16)
        Me.lblFType2.TabIndex = 18
        Me.lblFType2.Text = "265"
        '
        'lblFShipStation
        '
        Me.lblFShipStation.AutoSize = True
        Me.lblFShipStation.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFShipStation.Location = New System.Drawing.Point(381, 105)
        Me.lblFShipStation.Name = "lblFShipStation"
        Me.lblFShipStation.Size = New System.Drawing.Size(91, 16)
        Me.lblFShipStation.TabIndex = 6
        Me.lblFShipStation.Text = "7. Ship/Station"
        '
        'lblFUIC
        '
        Me.lblFUIC.AutoSize = True
        Me.lblFUIC.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFUIC.Location = New System.Drawing.Point(254, 105)
        Me.lblFUIC.Name = "lblFUIC"
        Me.lblFUIC.Size = New System.Drawing.Size(46, 16)
        Me.lblFUIC.TabIndex = 17
        Me.lblFUIC.Text = "6. UIC"
        '
        'cbFATADSW
        '
        Me.cbFATADSW.AutoSize = True
        Me.cbFATADSW.Location = New System.Drawing.Point(174, 138)
        Me.cbFATADSW.Name = "cbFATADSW"
        Me.cbFATADSW.Size = New System.Drawing.Size(15, 14)
        Me.cbFATADSW.TabIndex = 8
        Me.cbFATADSW.UseVisualStyleBackColor = True
        '
        'cbFInactive
        '
        Me.cbFInactive.AutoSize = True
        Me.cbFInactive.Location = New System.Drawing.Point(119, 138)
        Me.cbFInactive.Name = "cbFInactive"
        Me.cbFInactive.Size = New System.Drawing.Size(15, 14)
        Me.cbFInactive.TabIndex = 7
        Me.cbFInactive.UseVisualStyleBackColor = True
        '
        'cbFTAR
        '
        Me.cbFTAR.AutoSize = True
        Me.cbFTAR.Location = New System.Drawing.Point(70, 138)
        Me.cbFTAR.Name = "cbFTAR"
        Me.cbFTAR.Size = New System.Drawing.Size(15, 14)
        Me.cbFTAR.TabIndex = 6
        Me.cbFTAR.UseVisualStyleBackColor = True
        '
        'cbFActive
        '
        Me.cbFActive.AutoSize = True
        Me.cbFActive.Location = New System.Drawing.Point(34, 138)
        Me.cbFActive.Name = "cbFActive"
        Me.cbFActive.Size = New System.Drawing.Size(15, 14)
        Me.cbFActive.TabIndex = 5
        Me.cbFActive.UseVisualStyleBackColor = True
        '
        'lblFType1
        '
        Me.lblFType1.AutoSize = True
        Me.lblFType1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFType1.Location = New System.Drawing.Point(10, 105)
        Me.lblFType1.Name = "lblFType1"
        Me.lblFType1.Size = New System.Drawing.Size(215, 16)
        Me.lblFType1.TabIndex = 5
        Me.lblFType1.Text = "5. ACT   FTS   INACT   AT/ADSW"
        '
        'tbFSSN1
        '
        Me.tbFSSN1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFSSN1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFSSN1.Location = New System.Drawing.Point(790, 68)
        Me.tbFSSN1.Mask = "000-00-0000"
        Me.tbFSSN1.Name = "tbFSSN1"
        Me.tbFSSN1.Size = New System.Drawing.Size(124, 19)
        Me.tbFSSN1.TabIndex = 4
        Me.tbFSSN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFSSN1
        '
        Me.lblFSSN1.AutoSize = True
        Me.lblFSSN1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFSSN1.Location = New System.Drawing.Point(786, 45)
        Me.lblFSSN1.Name = "lblFSSN1"
        Me.lblFSSN1.Size = New System.Drawing.Size(49, 16)
        Me.lblFSSN1.TabIndex = 10
        Me.lblFSSN1.Text = "4. SSN"
        '
        'lblFDesig1
        '
        Me.lblFDesig1.AutoSize = True
        Me.lblFDesig1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFDesig1.Location = New System.Drawing.Point(591, 44)
        Me.lblFDesig1.Name = "lblFDesig1"
        Me.lblFDesig1.Size = New System.Drawing.Size(55, 16)
        Me.lblFDesig1.TabIndex = 8
        Me.lblFDesig1.Text = "3. Desig"
        '
        'lblFRate1
        '
        Me.lblFRate1.AutoSize = True
        Me.lblFRate1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFRate1.Location = New System.Drawing.Point(432, 44)
        Me.lblFRate1.Name = "lblFRate1"
        Me.lblFRate1.Size = New System.Drawing.Size(88, 16)
        Me.lblFRate1.TabIndex = 6
        Me.lblFRate1.Text = "2. Grade/Rate"
        '
        'lblFName1
        '
        Me.lblFName1.AutoSize = True
        Me.lblFName1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFName1.Location = New System.Drawing.Point(9, 44)
        Me.lblFName1.Name = "lblFName1"
        Me.lblFName1.Size = New System.Drawing.Size(188, 16)
        Me.lblFName1.TabIndex = 4
        Me.lblFName1.Text = "1. Name (Last, First MI Suffix)"
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label403.Location = New System.Drawing.Point(848, 14)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(114, 15)
        Me.Label403.TabIndex = 1
        Me.Label403.Text = "RCS BUPERS 1610-1"
        '
        'lblFRpt1
        '
        Me.lblFRpt1.AutoSize = True
        Me.lblFRpt1.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFRpt1.Location = New System.Drawing.Point(2, 7)
        Me.lblFRpt1.Name = "lblFRpt1"
        Me.lblFRpt1.Size = New System.Drawing.Size(389, 22)
        Me.lblFRpt1.TabIndex = 0
        Me.lblFRpt1.Text = "Fitness Report && Counseling Record (W2-O6)"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape42, Me.LineShape41, Me.LineShape40, Me.LineShape39, Me.LineShape38, Me.LineShape37, Me.LineShape36, Me.LineShape35, Me.LineShape34, Me.LineShape33, Me.LineShape32, Me.LineShape31, Me.LineShape30, Me.LineShape29, Me.LineShape28, Me.LineShape27, Me.LineShape26, Me.LineShape25, Me.LineShape24, Me.LineShape23, Me.LineShape22, Me.LineShape21, Me.LineShape20, Me.LineShape19, Me.LineShape18, Me.LineShape17, Me.LineShape16, Me.LineShape15, Me.LineShape14, Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(980, 1571)
        Me.ShapeContainer1.TabIndex = 203
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape42
        '
        Me.LineShape42.Name = "LineShape42"
        Me.LineShape42.X1 = 959
        Me.LineShape42.X2 = 959
        Me.LineShape42.Y1 = 35
        Me.LineShape42.Y2 = 1550
        '
        'LineShape41
        '
        Me.LineShape41.Name = "LineShape41"
        Me.LineShape41.X1 = 0
        Me.LineShape41.X2 = 958
        Me.LineShape41.Y1 = 35
        Me.LineShape41.Y2 = 35
        '
        'LineShape40
        '
        Me.LineShape40.Name = "LineShape40"
        Me.LineShape40.X1 = 0
        Me.LineShape40.X2 = 958
        Me.LineShape40.Y1 = 1550
        Me.LineShape40.Y2 = 1550
        '
        'LineShape39
        '
        Me.LineShape39.Name = "LineShape39"
        Me.LineShape39.X1 = 0
        Me.LineShape39.X2 = 958
        Me.LineShape39.Y1 = 1385
        Me.LineShape39.Y2 = 1385
        '
        'LineShape38
        '
        Me.LineShape38.Name = "LineShape38"
        Me.LineShape38.X1 = 0
        Me.LineShape38.X2 = 958
        Me.LineShape38.Y1 = 1232
        Me.LineShape38.Y2 = 1232
        '
        'LineShape37
        '
        Me.LineShape37.Name = "LineShape37"
        Me.LineShape37.X1 = 0
        Me.LineShape37.X2 = 958
        Me.LineShape37.Y1 = 1058
        Me.LineShape37.Y2 = 1058
        '
        'LineShape36
        '
        Me.LineShape36.Name = "LineShape36"
        Me.LineShape36.X1 = 0
        Me.LineShape36.X2 = 958
        Me.LineShape36.Y1 = 893
        Me.LineShape36.Y2 = 893
        '
        'LineShape35
        '
        Me.LineShape35.Name = "LineShape35"
        Me.LineShape35.X1 = 714
        Me.LineShape35.X2 = 714
        Me.LineShape35.Y1 = 687
        Me.LineShape35.Y2 = 1550
        '
        'LineShape34
        '
        Me.LineShape34.Name = "LineShape34"
        Me.LineShape34.X1 = 649
        Me.LineShape34.X2 = 649
        Me.LineShape34.Y1 = 687
        Me.LineShape34.Y2 = 1550
        '
        'LineShape33
        '
        Me.LineShape33.Name = "LineShape33"
        Me.LineShape33.X1 = 412
        Me.LineShape33.X2 = 412
        Me.LineShape33.Y1 = 687
        Me.LineShape33.Y2 = 1550
        '
        'LineShape32
        '
        Me.LineShape32.Name = "LineShape32"
        Me.LineShape32.X1 = 356
        Me.LineShape32.X2 = 356
        Me.LineShape32.Y1 = 687
        Me.LineShape32.Y2 = 1550
        '
        'LineShape31
        '
        Me.LineShape31.Name = "LineShape31"
        Me.LineShape31.X1 = 134
        Me.LineShape31.X2 = 134
        Me.LineShape31.Y1 = 687
        Me.LineShape31.Y2 = 1550
        '
        'LineShape30
        '
        Me.LineShape30.Name = "LineShape30"
        Me.LineShape30.X1 = 0
        Me.LineShape30.X2 = 958
        Me.LineShape30.Y1 = 742
        Me.LineShape30.Y2 = 742
        '
        'LineShape29
        '
        Me.LineShape29.Name = "LineShape29"
        Me.LineShape29.X1 = 0
        Me.LineShape29.X2 = 958
        Me.LineShape29.Y1 = 687
        Me.LineShape29.Y2 = 687
        '
        'LineShape28
        '
        Me.LineShape28.Name = "LineShape28"
        Me.LineShape28.X1 = 653
        Me.LineShape28.X2 = 653
        Me.LineShape28.Y1 = 578
        Me.LineShape28.Y2 = 635
        '
        'LineShape27
        '
        Me.LineShape27.Name = "LineShape27"
        Me.LineShape27.X1 = 441
        Me.LineShape27.X2 = 441
        Me.LineShape27.Y1 = 578
        Me.LineShape27.Y2 = 635
        '
        'LineShape26
        '
        Me.LineShape26.Name = "LineShape26"
        Me.LineShape26.X1 = 301
        Me.LineShape26.X2 = 301
        Me.LineShape26.Y1 = 578
        Me.LineShape26.Y2 = 635
        '
        'LineShape25
        '
        Me.LineShape25.Name = "LineShape25"
        Me.LineShape25.X1 = 0
        Me.LineShape25.X2 = 958
        Me.LineShape25.Y1 = 640
        Me.LineShape25.Y2 = 640
        '
        'LineShape24
        '
        Me.LineShape24.Name = "LineShape24"
        Me.LineShape24.X1 = 0
        Me.LineShape24.X2 = 958
        Me.LineShape24.Y1 = 635
        Me.LineShape24.Y2 = 635
        '
        'LineShape23
        '
        Me.LineShape23.Name = "LineShape23"
        Me.LineShape23.X1 = 0
        Me.LineShape23.X2 = 958
        Me.LineShape23.Y1 = 578
        Me.LineShape23.Y2 = 578
        '
        'LineShape22
        '
        Me.LineShape22.Name = "LineShape22"
        Me.LineShape22.X1 = 0
        Me.LineShape22.X2 = 958
        Me.LineShape22.Y1 = 461
        Me.LineShape22.Y2 = 461
        '
        'LineShape21
        '
        Me.LineShape21.Name = "LineShape21"
        Me.LineShape21.X1 = 281
        Me.LineShape21.X2 = 281
        Me.LineShape21.Y1 = 286
        Me.LineShape21.Y2 = 344
        '
        'LineShape20
        '
        Me.LineShape20.Name = "LineShape20"
        Me.LineShape20.X1 = 368
        Me.LineShape20.X2 = 368
        Me.LineShape20.Y1 = 286
        Me.LineShape20.Y2 = 344
        '
        'LineShape19
        '
        Me.LineShape19.Name = "LineShape19"
        Me.LineShape19.X1 = 469
        Me.LineShape19.X2 = 469
        Me.LineShape19.Y1 = 286
        Me.LineShape19.Y2 = 344
        '
        'LineShape18
        '
        Me.LineShape18.Name = "LineShape18"
        Me.LineShape18.X1 = 674
        Me.LineShape18.X2 = 674
        Me.LineShape18.Y1 = 286
        Me.LineShape18.Y2 = 344
        '
        'LineShape17
        '
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 782
        Me.LineShape17.X2 = 782
        Me.LineShape17.Y1 = 286
        Me.LineShape17.Y2 = 344
        '
        'LineShape16
        '
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 0
        Me.LineShape16.X2 = 958
        Me.LineShape16.Y1 = 344
        Me.LineShape16.Y2 = 344
        '
        'LineShape15
        '
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 706
        Me.LineShape15.X2 = 706
        Me.LineShape15.Y1 = 226
        Me.LineShape15.Y2 = 286
        '
        'LineShape14
        '
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 536
        Me.LineShape14.X2 = 536
        Me.LineShape14.Y1 = 226
        Me.LineShape14.Y2 = 286
        '
        'LineShape13
        '
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 125
        Me.LineShape13.X2 = 125
        Me.LineShape13.Y1 = 226
        Me.LineShape13.Y2 = 286
        '
        'LineShape12
        '
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 0
        Me.LineShape12.X2 = 958
        Me.LineShape12.Y1 = 286
        Me.LineShape12.Y2 = 286
        '
        'LineShape11
        '
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 536
        Me.LineShape11.X2 = 536
        Me.LineShape11.Y1 = 162
        Me.LineShape11.Y2 = 226
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 0
        Me.LineShape10.X2 = 958
        Me.LineShape10.Y1 = 226
        Me.LineShape10.Y2 = 226
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 785
        Me.LineShape9.X2 = 785
        Me.LineShape9.Y1 = 96
        Me.LineShape9.Y2 = 162
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 620
        Me.LineShape8.X2 = 620
        Me.LineShape8.Y1 = 96
        Me.LineShape8.Y2 = 162
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 363
        Me.LineShape7.X2 = 363
        Me.LineShape7.Y1 = 96
        Me.LineShape7.Y2 = 162
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 236
        Me.LineShape6.X2 = 236
        Me.LineShape6.Y1 = 96
        Me.LineShape6.Y2 = 162
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 767
        Me.LineShape5.X2 = 767
        Me.LineShape5.Y1 = 35
        Me.LineShape5.Y2 = 95
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 575
        Me.LineShape4.X2 = 575
        Me.LineShape4.Y1 = 35
        Me.LineShape4.Y2 = 95
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 415
        Me.LineShape3.X2 = 415
        Me.LineShape3.Y1 = 35
        Me.LineShape3.Y2 = 95
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 0
        Me.LineShape2.X2 = 958
        Me.LineShape2.Y1 = 162
        Me.LineShape2.Y2 = 162
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 958
        Me.LineShape1.Y1 = 96
        Me.LineShape1.Y2 = 96
        '
        'tabFitRep
        '
        Me.tabFitRep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.tabFitRep.Controls.Add(Me.tabFFront)
        Me.tabFitRep.Controls.Add(Me.tabFBack)
        Me.tabFitRep.Location = New System.Drawing.Point(3, 27)
        Me.tabFitRep.Multiline = True
        Me.tabFitRep.Name = "tabFitRep"
        Me.tabFitRep.SelectedIndex = 0
        Me.tabFitRep.Size = New System.Drawing.Size(1007, 522)
        Me.tabFitRep.TabIndex = 0
        '
        'NF_FitRep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 566)
        Me.Controls.Add(Me.tabFitRep)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "NF_FitRep"
        Me.Text = "NAVFIT98A - Fitness Report"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.tabFBack.ResumeLayout(False)
        Me.tabFBack.PerformLayout()
        Me.tabFFront.ResumeLayout(False)
        Me.tabFFront.PerformLayout()
        Me.tabFitRep.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
