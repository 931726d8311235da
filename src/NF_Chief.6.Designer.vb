Partial Class NF_Chief
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Label361.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label361.Location = New System.Drawing.Point(657, 582)
        Label361.Name = "Label361"
        Label361.Size = New System.Drawing.Size(220, 16)
        Label361.TabIndex = 60
        Label361.Text = "32. Signature of Individual Counseled"
        '
        'tbCCounselor
        '
        tbCCounselor.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCCounselor.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCCounselor.Location = New System.Drawing.Point(455, 603)
        tbCCounselor.MaxLength = 20
        tbCCounselor.Name = "tbCCounselor"
        tbCCounselor.Size = New System.Drawing.Size(194, 19)
        tbCCounselor.TabIndex = 34
        '
        'tbCPrimaryDuty
        '
        tbCPrimaryDuty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tbCPrimaryDuty.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCPrimaryDuty.Location = New System.Drawing.Point(16, 482)
        tbCPrimaryDuty.MaxLength = 14
        tbCPrimaryDuty.Name = "tbCPrimaryDuty"
        tbCPrimaryDuty.Size = New System.Drawing.Size(172, 24)
        tbCPrimaryDuty.TabIndex = 31
        '
        'tbCDuties
        '
        tbCDuties.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCDuties.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCDuties.Location = New System.Drawing.Point(11, 487)
        tbCDuties.MaxLength = 500
        tbCDuties.Multiline = True
        tbCDuties.Name = "tbCDuties"
        tbCDuties.Size = New System.Drawing.Size(910, 87)
        tbCDuties.TabIndex = 32
        '
        'tbCRSUIC
        '
        tbCRSUIC.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCRSUIC.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCRSUIC.Location = New System.Drawing.Point(687, 311)
        tbCRSUIC.MaxLength = 5
        tbCRSUIC.Name = "tbCRSUIC"
        tbCRSUIC.Size = New System.Drawing.Size(84, 19)
        tbCRSUIC.TabIndex = 28
        '
        'tbCRSTitle
        '
        tbCRSTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCRSTitle.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCRSTitle.Location = New System.Drawing.Point(480, 311)
        tbCRSTitle.MaxLength = 14
        tbCRSTitle.Name = "tbCRSTitle"
        tbCRSTitle.Size = New System.Drawing.Size(193, 19)
        tbCRSTitle.TabIndex = 27
        '
        'tbCRSDesig
        '
        tbCRSDesig.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCRSDesig.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCRSDesig.Location = New System.Drawing.Point(383, 311)
        tbCRSDesig.MaxLength = 5
        tbCRSDesig.Name = "tbCRSDesig"
        tbCRSDesig.Size = New System.Drawing.Size(86, 19)
        tbCRSDesig.TabIndex = 26
        '
        'tbCRSGrade
        '
        tbCRSGrade.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCRSGrade.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCRSGrade.Location = New System.Drawing.Point(294, 311)
        tbCRSGrade.MaxLength = 5
        tbCRSGrade.Name = "tbCRSGrade"
        tbCRSGrade.Size = New System.Drawing.Size(74, 19)
        tbCRSGrade.TabIndex = 25
        '
        'tbCReportingSenior
        '
        tbCReportingSenior.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCReportingSenior.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCReportingSenior.Location = New System.Drawing.Point(12, 311)
        tbCReportingSenior.MaxLength = 18
        tbCReportingSenior.Name = "tbCReportingSenior"
        tbCReportingSenior.Size = New System.Drawing.Size(260, 19)
        tbCReportingSenior.TabIndex = 24
        '
        'tbCPhysicalReadiness
        '
        tbCPhysicalReadiness.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCPhysicalReadiness.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCPhysicalReadiness.Location = New System.Drawing.Point(548, 255)
        tbCPhysicalReadiness.MaxLength = 4
        tbCPhysicalReadiness.Name = "tbCPhysicalReadiness"
        tbCPhysicalReadiness.Size = New System.Drawing.Size(127, 19)
        tbCPhysicalReadiness.TabIndex = 22
        '
        'tbCShipStation
        '
        tbCShipStation.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCShipStation.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCShipStation.Location = New System.Drawing.Point(387, 130)
        tbCShipStation.MaxLength = 18
        tbCShipStation.Name = "tbCShipStation"
        tbCShipStation.Size = New System.Drawing.Size(229, 19)
        tbCShipStation.TabIndex = 10
        '
        'tbCRate1
        '
        tbCRate1.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCRate1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCRate1.Location = New System.Drawing.Point(438, 68)
        tbCRate1.MaxLength = 5
        tbCRate1.Name = "tbCRate1"
        tbCRate1.Size = New System.Drawing.Size(107, 19)
        tbCRate1.TabIndex = 2
        '
        'tbCDesig1
        '
        tbCDesig1.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCDesig1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCDesig1.Location = New System.Drawing.Point(597, 68)
        tbCDesig1.MaxLength = 12
        tbCDesig1.Name = "tbCDesig1"
        tbCDesig1.Size = New System.Drawing.Size(122, 19)
        tbCDesig1.TabIndex = 3
        '
        'tbCUIC
        '
        tbCUIC.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCUIC.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCUIC.Location = New System.Drawing.Point(260, 129)
        tbCUIC.MaxLength = 5
        tbCUIC.Name = "tbCUIC"
        tbCUIC.Size = New System.Drawing.Size(91, 19)
        tbCUIC.TabIndex = 9
        '
        'tbCName1
        '
        tbCName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCName1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCName1.Location = New System.Drawing.Point(15, 68)
        tbCName1.MaxLength = 27
        tbCName1.Name = "tbCName1"
        tbCName1.Size = New System.Drawing.Size(389, 19)
        tbCName1.TabIndex = 1
        '
        'tbCAchievements
        '
        tbCAchievements.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCAchievements.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCAchievements.Location = New System.Drawing.Point(11, 371)
        tbCAchievements.MaxLength = 500
        tbCAchievements.Multiline = True
        tbCAchievements.Name = "tbCAchievements"
        tbCAchievements.Size = New System.Drawing.Size(910, 87)
        tbCAchievements.TabIndex = 30
        '
        'Label362
        '
        Label362.AutoSize = True
        Label362.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label362.Location = New System.Drawing.Point(452, 582)
        Label362.Name = "Label362"
        Label362.Size = New System.Drawing.Size(87, 16)
        Label362.TabIndex = 59
        Label362.Text = "31. Counselor"
        '
        'Label363
        '
        Label363.AutoSize = True
        Label363.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label363.Location = New System.Drawing.Point(314, 581)
        Label363.Name = "Label363"
        Label363.Size = New System.Drawing.Size(118, 16)
        Label363.TabIndex = 56
        Label363.Text = "30. Date Counseled"
        '
        'Label364
        '
        Label364.AutoSize = True
        Label364.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label364.Location = New System.Drawing.Point(9, 598)
        Label364.Name = "Label364"
        Label364.Size = New System.Drawing.Size(277, 15)
        Label364.TabIndex = 55
        Label364.Text = "enter 30 and 31 from counseling worksheet and sign 32.)"
        '
        'Label365
        '
        Label365.AutoSize = True
        Label365.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label365.Location = New System.Drawing.Point(9, 582)
        Label365.Name = "Label365"
        Label365.Size = New System.Drawing.Size(287, 15)
        Label365.TabIndex = 54
        Label365.Text = "For Mid-Term Counseling Use. (When completing EVAL,"
        '
        'Label366
        '
        Label366.AutoSize = True
        Label366.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label366.Location = New System.Drawing.Point(9, 466)
        Label366.Name = "Label366"
        Label366.Size = New System.Drawing.Size(496, 16)
        Label366.TabIndex = 53
        Label366.Text = "29. Primary/Collateral/Watchstanding duties. (Enter primary duty abbreviation in " & _
    "box.)"
        '
        'Label367
        '
        Label367.AutoSize = True
        Label367.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label367.Location = New System.Drawing.Point(9, 350)
        Label367.Name = "Label367"
        Label367.Size = New System.Drawing.Size(329, 16)
        Label367.TabIndex = 52
        Label367.Text = "28. Command employment and command achievements."
        '
        'tbCRSSSN
        '
        tbCRSSSN.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCRSSSN.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCRSSSN.Location = New System.Drawing.Point(799, 311)
        tbCRSSSN.Mask = "000-00-0000"
        tbCRSSSN.Name = "tbCRSSSN"
        tbCRSSSN.Size = New System.Drawing.Size(138, 19)
        tbCRSSSN.TabIndex = 29
        tbCRSSSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label368
        '
        Label368.AutoSize = True
        Label368.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label368.Location = New System.Drawing.Point(794, 290)
        Label368.Name = "Label368"
        Label368.Size = New System.Drawing.Size(56, 16)
        Label368.TabIndex = 50
        Label368.Text = "27. SSN"
        '
        'Label369
        '
        Label369.AutoSize = True
        Label369.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label369.Location = New System.Drawing.Point(684, 290)
        Label369.Name = "Label369"
        Label369.Size = New System.Drawing.Size(53, 16)
        Label369.TabIndex = 49
        Label369.Text = "26. UIC"
        '
        'Label370
        '
        Label370.AutoSize = True
        Label370.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label370.Location = New System.Drawing.Point(477, 290)
        Label370.Name = "Label370"
        Label370.Size = New System.Drawing.Size(55, 16)
        Label370.TabIndex = 8
        Label370.Text = "25. Title"
        '
        'Label371
        '
        Label371.AutoSize = True
        Label371.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label371.Location = New System.Drawing.Point(380, 290)
        Label371.Name = "Label371"
        Label371.Size = New System.Drawing.Size(62, 16)
        Label371.TabIndex = 10
        Label371.Text = "24. Desig"
        '
        'Label372
        '
        Label372.AutoSize = True
        Label372.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label372.Location = New System.Drawing.Point(291, 290)
        Label372.Name = "Label372"
        Label372.Size = New System.Drawing.Size(64, 16)
        Label372.TabIndex = 8
        Label372.Text = "23. Grade"
        '
        'Label373
        '
        Label373.AutoSize = True
        Label373.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label373.Location = New System.Drawing.Point(9, 290)
        Label373.Name = "Label373"
        Label373.Size = New System.Drawing.Size(205, 16)
        Label373.TabIndex = 47
        Label373.Text = "22. Reporting Senior (Last, FI MI)"
        '
        'coCBilletSubcat
        '
        coCBilletSubcat.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        coCBilletSubcat.FormattingEnabled = True
        coCBilletSubcat.Location = New System.Drawing.Point(729, 255)
        coCBilletSubcat.MaxLength = 10
        coCBilletSubcat.Name = "coCBilletSubcat"
        coCBilletSubcat.Size = New System.Drawing.Size(174, 26)
        coCBilletSubcat.TabIndex = 23
        '
        'Label374
        '
        Label374.AutoSize = True
        Label374.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label374.Location = New System.Drawing.Point(726, 233)
        Label374.Name = "Label374"
        Label374.Size = New System.Drawing.Size(178, 16)
        Label374.TabIndex = 44
        Label374.Text = "21. Billet Subcategory (if any)"
        '
        'Label375
        '
        Label375.AutoSize = True
        Label375.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label375.Location = New System.Drawing.Point(545, 233)
        Label375.Name = "Label375"
        Label375.Size = New System.Drawing.Size(137, 16)
        Label375.TabIndex = 42
        Label375.Text = "20. Physical Readiness"
        '
        'Label376
        '
        Label376.AutoSize = True
        Label376.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label376.Location = New System.Drawing.Point(290, 261)
        Label376.Name = "Label376"
        Label376.Size = New System.Drawing.Size(94, 16)
        Label376.TabIndex = 40
        Label376.Text = "18. Concurrent"
        '
        'cbCConcurrent
        '
        cbCConcurrent.AutoSize = True
        cbCConcurrent.Location = New System.Drawing.Point(387, 262)
        cbCConcurrent.Name = "cbCConcurrent"
        cbCConcurrent.Size = New System.Drawing.Size(15, 14)
        cbCConcurrent.TabIndex = 21
        cbCConcurrent.UseVisualStyleBackColor = True
        '
        'Label377
        '
        Label377.AutoSize = True
        Label377.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label377.Location = New System.Drawing.Point(163, 260)
        Label377.Name = "Label377"
        Label377.Size = New System.Drawing.Size(73, 16)
        Label377.TabIndex = 25
        Label377.Text = "17. Regular"
        '
        'cbCRegular
        '
        cbCRegular.AutoSize = True
        cbCRegular.Location = New System.Drawing.Point(240, 261)
        cbCRegular.Name = "cbCRegular"
        cbCRegular.Size = New System.Drawing.Size(15, 14)
        cbCRegular.TabIndex = 20
        cbCRegular.UseVisualStyleBackColor = True
        '
        'Label378
        '
        Label378.AutoSize = True
        Label378.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label378.Location = New System.Drawing.Point(127, 233)
        Label378.Name = "Label378"
        Label378.Size = New System.Drawing.Size(95, 16)
        Label378.TabIndex = 8
        Label378.Text = "Type of Report"
        '
        'cbCNOB
        '
        cbCNOB.AutoSize = True
        cbCNOB.Location = New System.Drawing.Point(91, 261)
        cbCNOB.Name = "cbCNOB"
        cbCNOB.Size = New System.Drawing.Size(15, 14)
        cbCNOB.TabIndex = 19
        cbCNOB.UseVisualStyleBackColor = True
        '
        'Label379
        '
        Label379.AutoSize = True
        Label379.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label379.Location = New System.Drawing.Point(31, 249)
        Label379.Name = "Label379"
        Label379.Size = New System.Drawing.Size(46, 16)
        Label379.TabIndex = 37
        Label379.Text = "Report"
        '
        'Label380
        '
        Label380.AutoSize = True
        Label380.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label380.Location = New System.Drawing.Point(9, 233)
        Label380.Name = "Label380"
        Label380.Size = New System.Drawing.Size(109, 16)
        Label380.TabIndex = 24
        Label380.Text = "16. Not Observed"
        '
        'dteCToDate
        '
        dteCToDate.CustomFormat = " "
        dteCToDate.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dteCToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        dteCToDate.Location = New System.Drawing.Point(794, 193)
        dteCToDate.Name = "dteCToDate"
        dteCToDate.Size = New System.Drawing.Size(119, 26)
        dteCToDate.TabIndex = 18
        '
        'dteCFromDate
        '
        dteCFromDate.Cursor = System.Windows.Forms.Cursors.IBeam
        dteCFromDate.CustomFormat = " "
        dteCFromDate.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dteCFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        dteCFromDate.Location = New System.Drawing.Point(613, 193)
        dteCFromDate.Name = "dteCFromDate"
        dteCFromDate.Size = New System.Drawing.Size(119, 26)
        dteCFromDate.TabIndex = 17
        '
        'Label381
        '
        Label381.AutoSize = True
        Label381.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label381.Location = New System.Drawing.Point(741, 201)
        Label381.Name = "Label381"
        Label381.Size = New System.Drawing.Size(49, 16)
        Label381.TabIndex = 35
        Label381.Text = "15. To:"
        '
        'Label382
        '
        Label382.AutoSize = True
        Label382.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label382.Location = New System.Drawing.Point(545, 200)
        Label382.Name = "Label382"
        Label382.Size = New System.Drawing.Size(64, 16)
        Label382.TabIndex = 24
        Label382.Text = "14. From:"
        '
        'Label384
        '
        Label384.AutoSize = True
        Label384.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label384.Location = New System.Drawing.Point(422, 200)
        Label384.Name = "Label384"
        Label384.Size = New System.Drawing.Size(70, 16)
        Label384.TabIndex = 33
        Label384.Text = "13. Special"
        '
        'cbCSpecial
        '
        cbCSpecial.AutoSize = True
        cbCSpecial.Location = New System.Drawing.Point(504, 202)
        cbCSpecial.Name = "cbCSpecial"
        cbCSpecial.Size = New System.Drawing.Size(15, 14)
        cbCSpecial.TabIndex = 16
        cbCSpecial.UseVisualStyleBackColor = True
        '
        'cbCFrocking
        '
        cbCFrocking.AutoSize = True
        cbCFrocking.Location = New System.Drawing.Point(386, 202)
        cbCFrocking.Name = "cbCFrocking"
        cbCFrocking.Size = New System.Drawing.Size(15, 14)
        cbCFrocking.TabIndex = 15
        cbCFrocking.UseVisualStyleBackColor = True
        '
        'Label385
        '
        Label385.AutoSize = True
        Label385.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label385.Location = New System.Drawing.Point(284, 184)
        Label385.Name = "Label385"
        Label385.Size = New System.Drawing.Size(90, 16)
        Label385.TabIndex = 30
        Label385.Text = "Detachment of"
        '
        'Label386
        '
        Label386.AutoSize = True
        Label386.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label386.Location = New System.Drawing.Point(284, 200)
        Label386.Name = "Label386"
        Label386.Size = New System.Drawing.Size(100, 16)
        Label386.TabIndex = 29
        Label386.Text = "Reporting Senior"
        '
        'Label387
        '
        Label387.AutoSize = True
        Label387.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label387.Location = New System.Drawing.Point(262, 200)
        Label387.Name = "Label387"
        Label387.Size = New System.Drawing.Size(26, 16)
        Label387.TabIndex = 28
        Label387.Text = "12."
        '
        'cbCDetInd
        '
        cbCDetInd.AutoSize = True
        cbCDetInd.Location = New System.Drawing.Point(240, 202)
        cbCDetInd.Name = "cbCDetInd"
        cbCDetInd.Size = New System.Drawing.Size(15, 14)
        cbCDetInd.TabIndex = 14
        cbCDetInd.UseVisualStyleBackColor = True
        '
        'Label388
        '
        Label388.AutoSize = True
        Label388.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label388.Location = New System.Drawing.Point(148, 184)
        Label388.Name = "Label388"
        Label388.Size = New System.Drawing.Size(76, 16)
        Label388.TabIndex = 26
        Label388.Text = "Detachment"
        '
        'Label389
        '
        Label389.AutoSize = True
        Label389.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label389.Location = New System.Drawing.Point(148, 200)
        Label389.Name = "Label389"
        Label389.Size = New System.Drawing.Size(79, 16)
        Label389.TabIndex = 25
        Label389.Text = "of Individual"
        '
        'Label390
        '
        Label390.AutoSize = True
        Label390.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label390.Location = New System.Drawing.Point(127, 200)
        Label390.Name = "Label390"
        Label390.Size = New System.Drawing.Size(26, 16)
        Label390.TabIndex = 24
        Label390.Text = "11."
        '
        'lblCPeriodic
        '
        lblCPeriodic.AutoSize = True
        lblCPeriodic.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCPeriodic.Location = New System.Drawing.Point(9, 200)
        lblCPeriodic.Name = "lblCPeriodic"
        lblCPeriodic.Size = New System.Drawing.Size(76, 16)
        lblCPeriodic.TabIndex = 23
        lblCPeriodic.Text = "10. Periodic"
        '
        'cbCPeriodic
        '
        cbCPeriodic.AutoSize = True
        cbCPeriodic.Location = New System.Drawing.Point(91, 202)
        cbCPeriodic.Name = "cbCPeriodic"
        cbCPeriodic.Size = New System.Drawing.Size(15, 14)
        cbCPeriodic.TabIndex = 13
        cbCPeriodic.UseVisualStyleBackColor = True
        '
        'lblCRptType
        '
        lblCRptType.AutoSize = True
        lblCRptType.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCRptType.Location = New System.Drawing.Point(9, 167)
        lblCRptType.Name = "lblCRptType"
        lblCRptType.Size = New System.Drawing.Size(130, 16)
        lblCRptType.TabIndex = 7
        lblCRptType.Text = "Occassion for Report"
        '
        'dteCDateReported
        '
        dteCDateReported.CustomFormat = " "
        dteCDateReported.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dteCDateReported.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        dteCDateReported.Location = New System.Drawing.Point(807, 127)
        dteCDateReported.Name = "dteCDateReported"
        dteCDateReported.Size = New System.Drawing.Size(119, 26)
        dteCDateReported.TabIndex = 12
        '
        'lblCDateReported
        '
        lblCDateReported.AutoSize = True
        lblCDateReported.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCDateReported.Location = New System.Drawing.Point(801, 102)
        lblCDateReported.Name = "lblCDateReported"
        lblCDateReported.Size = New System.Drawing.Size(104, 16)
        lblCDateReported.TabIndex = 10
        lblCDateReported.Text = "9. Date Reported"
        '
        'coCPromotionStatus
        '
        coCPromotionStatus.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        coCPromotionStatus.FormattingEnabled = True
        coCPromotionStatus.Location = New System.Drawing.Point(643, 128)
        coCPromotionStatus.MaxLength = 8
        coCPromotionStatus.Name = "coCPromotionStatus"
        coCPromotionStatus.Size = New System.Drawing.Size(116, 26)
        coCPromotionStatus.TabIndex = 11
        '
        'lblCPromotionStatus
        '
        lblCPromotionStatus.AutoSize = True
        lblCPromotionStatus.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCPromotionStatus.Location = New System.Drawing.Point(637, 105)
        lblCPromotionStatus.Name = "lblCPromotionStatus"
        lblCPromotionStatus.Size = New System.Drawing.Size(121, 16)
        lblCPromotionStatus.TabIndex = 19
        lblCPromotionStatus.Text = "8. Promotion Status"
        '
        'lblCType2
        '
        lblCType2.AutoSize = True
        lblCType2.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCType2.Location = New System.Drawing.Point(169, 120)
        lblCType2.Name = "lblCType2"
        lblCType2.Size = New System.Drawing.Size(29, 16)
        lblCType2.TabIndex = 18
        lblCType2.Text = "265"
        '
        'lblCShipStation
        '
        lblCShipStation.AutoSize = True
        lblCShipStation.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCShipStation.Location = New System.Drawing.Point(381, 105)
        lblCShipStation.Name = "lblCShipStation"
        lblCShipStation.Size = New System.Drawing.Size(91, 16)
        lblCShipStation.TabIndex = 6
        lblCShipStation.Text = "7. Ship/Station"
        '
        'lblCUIC
        '
        lblCUIC.AutoSize = True
        lblCUIC.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCUIC.Location = New System.Drawing.Point(254, 105)
        lblCUIC.Name = "lblCUIC"
        lblCUIC.Size = New System.Drawing.Size(46, 16)
        lblCUIC.TabIndex = 17
        lblCUIC.Text = "6. UIC"
        '
        'cbCATADSW
        '
        cbCATADSW.AutoSize = True
        cbCATADSW.Location = New System.Drawing.Point(174, 138)
        cbCATADSW.Name = "cbCATADSW"
        cbCATADSW.Size = New System.Drawing.Size(15, 14)
        cbCATADSW.TabIndex = 8
        cbCATADSW.UseVisualStyleBackColor = True
        '
        'cbCInactive
        '
        cbCInactive.AutoSize = True
        cbCInactive.Location = New System.Drawing.Point(119, 138)
        cbCInactive.Name = "cbCInactive"
        cbCInactive.Size = New System.Drawing.Size(15, 14)
        cbCInactive.TabIndex = 7
        cbCInactive.UseVisualStyleBackColor = True
        '
        'cbCTAR
        '
        cbCTAR.AutoSize = True
        cbCTAR.Location = New System.Drawing.Point(70, 138)
        cbCTAR.Name = "cbCTAR"
        cbCTAR.Size = New System.Drawing.Size(15, 14)
        cbCTAR.TabIndex = 6
        cbCTAR.UseVisualStyleBackColor = True
        '
        'cbCActive
        '
        cbCActive.AutoSize = True
        cbCActive.Location = New System.Drawing.Point(34, 138)
        cbCActive.Name = "cbCActive"
        cbCActive.Size = New System.Drawing.Size(15, 14)
        cbCActive.TabIndex = 5
        cbCActive.UseVisualStyleBackColor = True
        '
        'lblCType1
        '
        lblCType1.AutoSize = True
        lblCType1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCType1.Location = New System.Drawing.Point(10, 105)
        lblCType1.Name = "lblCType1"
        lblCType1.Size = New System.Drawing.Size(215, 16)
        lblCType1.TabIndex = 5
        lblCType1.Text = "5. ACT   FTS   INACT   AT/ADSW"
        '
        'tbCSSN1
        '
        tbCSSN1.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbCSSN1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCSSN1.Location = New System.Drawing.Point(790, 68)
        tbCSSN1.Mask = "000-00-0000"
        tbCSSN1.Name = "tbCSSN1"
        tbCSSN1.Size = New System.Drawing.Size(124, 19)
        tbCSSN1.TabIndex = 4
        tbCSSN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCSSN1
        '
        lblCSSN1.AutoSize = True
        lblCSSN1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCSSN1.Location = New System.Drawing.Point(786, 45)
        lblCSSN1.Name = "lblCSSN1"
        lblCSSN1.Size = New System.Drawing.Size(49, 16)
        lblCSSN1.TabIndex = 10
        lblCSSN1.Text = "4. SSN"
        '
        'lblCDesig1
        '
        lblCDesig1.AutoSize = True
        lblCDesig1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCDesig1.Location = New System.Drawing.Point(591, 44)
        lblCDesig1.Name = "lblCDesig1"
        lblCDesig1.Size = New System.Drawing.Size(55, 16)
        lblCDesig1.TabIndex = 8
        lblCDesig1.Text = "3. Desig"
        '
        'lblCRate1
        '
        lblCRate1.AutoSize = True
        lblCRate1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCRate1.Location = New System.Drawing.Point(432, 44)
        lblCRate1.Name = "lblCRate1"
        lblCRate1.Size = New System.Drawing.Size(48, 16)
        lblCRate1.TabIndex = 6
        lblCRate1.Text = "2. Grade/Rate"
        '
        'lblCName1
        '
        lblCName1.AutoSize = True
        lblCName1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCName1.Location = New System.Drawing.Point(9, 44)
        lblCName1.Name = "lblCName1"
        lblCName1.Size = New System.Drawing.Size(188, 16)
        lblCName1.TabIndex = 4
        lblCName1.Text = "1. Name (Last, First MI Suffix)"
        '
        'Label403
        '
        Label403.AutoSize = True
        Label403.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label403.Location = New System.Drawing.Point(848, 14)
        Label403.Name = "Label403"
        Label403.Size = New System.Drawing.Size(114, 15)
        Label403.TabIndex = 1
        Label403.Text = "RCS BUPERS 1610-1"
        '
        'lblCRpt1
        '
        lblCRpt1.AutoSize = True
        lblCRpt1.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCRpt1.Location = New System.Drawing.Point(2, 7)
        lblCRpt1.Name = "lblCRpt1"
        lblCRpt1.Size = New System.Drawing.Size(411, 22)
        lblCRpt1.TabIndex = 0
        lblCRpt1.Text = "Evaluation Report && Counseling Record (E7-E9)"
        '
        'ShapeContainer1
        '
        ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer1.Name = "ShapeContainer1"
        ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {LineShape42, LineShape41, LineShape40, LineShape39, LineShape38, LineShape37, LineShape36, LineShape35, LineShape34, LineShape33, LineShape32, LineShape31, LineShape30, LineShape29, LineShape28, LineShape27, LineShape26, LineShape25, LineShape24, LineShape23, LineShape22, LineShape21, LineShape20, LineShape19, LineShape18, LineShape17, LineShape16, LineShape15, LineShape14, LineShape13, LineShape12, LineShape11, LineShape10, LineShape9, LineShape8, LineShape7, LineShape6, LineShape5, LineShape4, LineShape3, LineShape2, LineShape1})
        ShapeContainer1.Size = New System.Drawing.Size(980, 1742)
        ShapeContainer1.TabIndex = 203
        ShapeContainer1.TabStop = False
        '
        'LineShape42
        '
        LineShape42.Name = "LineShape42"
        LineShape42.X1 = 959
        LineShape42.X2 = 959
        LineShape42.Y1 = 35
        LineShape42.Y2 = 1721
        '
        'LineShape41
        '
        LineShape41.Name = "LineShape41"
        LineShape41.X1 = 0
        LineShape41.X2 = 958
        LineShape41.Y1 = 35
        LineShape41.Y2 = 35
        '
        'LineShape40
        '
        LineShape40.Name = "LineShape40"
        LineShape40.X1 = 0
        LineShape40.X2 = 958
        LineShape40.Y1 = 1721
        LineShape40.Y2 = 1721
        '
        'LineShape39
        '
        LineShape39.Name = "LineShape39"
        LineShape39.X1 = 0
        LineShape39.X2 = 958
        LineShape39.Y1 = 1556
        LineShape39.Y2 = 1556
        '
        'LineShape38
        '
        LineShape38.Name = "LineShape38"
        LineShape38.X1 = 0
        LineShape38.X2 = 958
        LineShape38.Y1 = 1398
        LineShape38.Y2 = 1398
        '
        'LineShape37
        '
        LineShape37.Name = "LineShape37"
        LineShape37.X1 = 0
        LineShape37.X2 = 958
        LineShape37.Y1 = 1170
        LineShape37.Y2 = 1170
        '
        'LineShape36
        '
        LineShape36.Name = "LineShape36"
        LineShape36.X1 = 0
        LineShape36.X2 = 958
        LineShape36.Y1 = 970
        LineShape36.Y2 = 970
        '
        'LineShape35
        '
        LineShape35.Name = "LineShape35"
        LineShape35.X1 = 714
        LineShape35.X2 = 714
        LineShape35.Y1 = 687
        LineShape35.Y2 = 1721
        '
        'LineShape34
        '
        LineShape34.Name = "LineShape34"
        LineShape34.X1 = 649
        LineShape34.X2 = 649
        LineShape34.Y1 = 687
        LineShape34.Y2 = 1721
        '
        'LineShape33
        '
        LineShape33.Name = "LineShape33"
        LineShape33.X1 = 412
        LineShape33.X2 = 412
        LineShape33.Y1 = 687
        LineShape33.Y2 = 1721
        '
        'LineShape32
        '
        LineShape32.Name = "LineShape32"
        LineShape32.X1 = 356
        LineShape32.X2 = 356
        LineShape32.Y1 = 687
        LineShape32.Y2 = 1721
        '
        'LineShape31
        '
        LineShape31.Name = "LineShape31"
        LineShape31.X1 = 134
        LineShape31.X2 = 134
        LineShape31.Y1 = 687
        LineShape31.Y2 = 1721
        '
        'LineShape30
        '
        LineShape30.Name = "LineShape30"
        LineShape30.X1 = 0
        LineShape30.X2 = 958
        LineShape30.Y1 = 742
        LineShape30.Y2 = 742
        '
        'LineShape29
        '
        LineShape29.Name = "LineShape29"
        LineShape29.X1 = 0
        LineShape29.X2 = 958
        LineShape29.Y1 = 687
        LineShape29.Y2 = 687
        '
        'LineShape28
        '
        LineShape28.Name = "LineShape28"
        LineShape28.X1 = 653
        LineShape28.X2 = 653
        LineShape28.Y1 = 578
        LineShape28.Y2 = 635
        '
        'LineShape27
        '
        LineShape27.Name = "LineShape27"
        LineShape27.X1 = 441
        LineShape27.X2 = 441
        LineShape27.Y1 = 578
        LineShape27.Y2 = 635
        '
        'LineShape26
        '
        LineShape26.Name = "LineShape26"
        LineShape26.X1 = 301
        LineShape26.X2 = 301
        LineShape26.Y1 = 578
        LineShape26.Y2 = 635
        '
        'LineShape25
        '
        LineShape25.Name = "LineShape25"
        LineShape25.X1 = 0
        LineShape25.X2 = 958
        LineShape25.Y1 = 640
        LineShape25.Y2 = 640
        '
        'LineShape24
        '
        LineShape24.Name = "LineShape24"
        LineShape24.X1 = 0
        LineShape24.X2 = 958
        LineShape24.Y1 = 635
        LineShape24.Y2 = 635
        '
        'LineShape23
        '
        LineShape23.Name = "LineShape23"
        LineShape23.X1 = 0
        LineShape23.X2 = 958
        LineShape23.Y1 = 578
        LineShape23.Y2 = 578
        '
        'LineShape22
        '
        LineShape22.Name = "LineShape22"
        LineShape22.X1 = 0
        LineShape22.X2 = 958
        LineShape22.Y1 = 461
        LineShape22.Y2 = 461
        '
        'LineShape21
        '
        LineShape21.Name = "LineShape21"
        LineShape21.X1 = 281
        LineShape21.X2 = 281
        LineShape21.Y1 = 286
        LineShape21.Y2 = 344
        '
        'LineShape20
        '
        LineShape20.Name = "LineShape20"
        LineShape20.X1 = 368
        LineShape20.X2 = 368
        LineShape20.Y1 = 286
        LineShape20.Y2 = 344
        '
        'LineShape19
        '
        LineShape19.Name = "LineShape19"
        LineShape19.X1 = 469
        LineShape19.X2 = 469
        LineShape19.Y1 = 286
        LineShape19.Y2 = 344
        '
        'LineShape18
        '
        LineShape18.Name = "LineShape18"
        LineShape18.X1 = 674
        LineShape18.X2 = 674
        LineShape18.Y1 = 286
        LineShape18.Y2 = 344
        '
        'LineShape17
        '
        LineShape17.Name = "LineShape17"
        LineShape17.X1 = 782
        LineShape17.X2 = 782
        LineShape17.Y1 = 286
        LineShape17.Y2 = 344
        '
        'LineShape16
        '
        LineShape16.Name = "LineShape16"
        LineShape16.X1 = 0
        LineShape16.X2 = 958
        LineShape16.Y1 = 344
        LineShape16.Y2 = 344
        '
        'LineShape15
        '
        LineShape15.Name = "LineShape15"
        LineShape15.X1 = 706
        LineShape15.X2 = 706
        LineShape15.Y1 = 226
        LineShape15.Y2 = 286
        '
        'LineShape14
        '
        LineShape14.Name = "LineShape14"
        LineShape14.X1 = 536
        LineShape14.X2 = 536
        LineShape14.Y1 = 226
        LineShape14.Y2 = 286
        '
        'LineShape13
        '
        LineShape13.Name = "LineShape13"
        LineShape13.X1 = 125
        LineShape13.X2 = 125
        LineShape13.Y1 = 226
        LineShape13.Y2 = 286
        '
        'LineShape12
        '
        LineShape12.Name = "LineShape12"
        LineShape12.X1 = 0
        LineShape12.X2 = 958
        LineShape12.Y1 = 286
        LineShape12.Y2 = 286
        '
        'LineShape11
        '
        LineShape11.Name = "LineShape11"
        LineShape11.X1 = 536
        LineShape11.X2 = 536
        LineShape11.Y1 = 162
        LineShape11.Y2 = 226
        '
        'LineShape10
        '
        LineShape10.Name = "LineShape10"
        LineShape10.X1 = 0
        LineShape10.X2 = 958
        LineShape10.Y1 = 226
        LineShape10.Y2 = 226
        '
        'LineShape9
        '
        LineShape9.Name = "LineShape9"
        LineShape9.X1 = 785
        LineShape9.X2 = 785
        LineShape9.Y1 = 96
        LineShape9.Y2 = 162
        '
        'LineShape8
        '
        LineShape8.Name = "LineShape8"
        LineShape8.X1 = 620
        LineShape8.X2 = 620
        LineShape8.Y1 = 96
        LineShape8.Y2 = 162
        '
        'LineShape7
        '
        LineShape7.Name = "LineShape7"
        LineShape7.X1 = 363
        LineShape7.X2 = 363
        LineShape7.Y1 = 96
        LineShape7.Y2 = 162
        '
        'LineShape6
        '
        LineShape6.Name = "LineShape6"
        LineShape6.X1 = 236
        LineShape6.X2 = 236
        LineShape6.Y1 = 96
        LineShape6.Y2 = 162
        '
        'LineShape5
        '
        LineShape5.Name = "LineShape5"
        LineShape5.X1 = 767
        LineShape5.X2 = 767
        LineShape5.Y1 = 35
        LineShape5.Y2 = 95
        '
        'LineShape4
        '
        LineShape4.Name = "LineShape4"
        LineShape4.X1 = 575
        LineShape4.X2 = 575
        LineShape4.Y1 = 35
        LineShape4.Y2 = 95
        '
        'LineShape3
        '
        LineShape3.Name = "LineShape3"
        LineShape3.X1 = 415
        LineShape3.X2 = 415
        LineShape3.Y1 = 35
        LineShape3.Y2 = 95
        '
        'LineShape2
        '
        LineShape2.Name = "LineShape2"
        LineShape2.X1 = 0
        LineShape2.X2 = 958
        LineShape2.Y1 = 162
        LineShape2.Y2 = 162
        '
        'LineShape1
        '
        LineShape1.Name = "LineShape1"
        LineShape1.X1 = 0
        LineShape1.X2 = 958
        LineShape1.Y1 = 96
        LineShape1.Y2 = 96
        '
        'tabChief
        '
        tabChief.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        tabChief.Controls.Add(tabCFront)
        tabChief.Controls.Add(tabCBack)
        tabChief.Location = New System.Drawing.Point(3, 27)
        tabChief.Multiline = True
        tabChief.Name = "tabChief"
        tabChief.SelectedIndex = 0
        tabChief.Size = New System.Drawing.Size(1007, 522)
        tabChief.TabIndex = 0
        '
        'NF_Chief
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 566)
        Me.Controls.Add(tabChief)
        Me.Controls.Add(MenuStrip1)
        Me.MainMenuStrip = MenuStrip1
        Me.Name = "NF_Chief"
        Me.Text = "NAVFIT98A - Chief Evaluation"
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        tabCBack.ResumeLayout(False)
        tabCBack.PerformLayout()
        tabCFront.ResumeLayout(False)
        tabCFront.PerformLayout()
        tabChief.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
