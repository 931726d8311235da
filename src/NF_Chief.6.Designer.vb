Partial Class NF_Chief
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Label361.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.Location = New System.Drawing.Point(657, 582)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(220, 16)
        Me.Label361.TabIndex = 60
        Me.Label361.Text = "32. Signature of Individual Counseled"
        '
        'tbCCounselor
        '
        Me.tbCCounselor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCCounselor.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCCounselor.Location = New System.Drawing.Point(455, 603)
        Me.tbCCounselor.MaxLength = 20
        Me.tbCCounselor.Name = "tbCCounselor"
        Me.tbCCounselor.Size = New System.Drawing.Size(194, 19)
        Me.tbCCounselor.TabIndex = 34
        '
        'tbCPrimaryDuty
        '
        Me.tbCPrimaryDuty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCPrimaryDuty.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCPrimaryDuty.Location = New System.Drawing.Point(16, 482)
        Me.tbCPrimaryDuty.MaxLength = 14
        Me.tbCPrimaryDuty.Name = "tbCPrimaryDuty"
        Me.tbCPrimaryDuty.Size = New System.Drawing.Size(172, 24)
        Me.tbCPrimaryDuty.TabIndex = 31
        '
        'tbCDuties
        '
        Me.tbCDuties.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCDuties.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCDuties.Location = New System.Drawing.Point(11, 487)
        Me.tbCDuties.MaxLength = 500
        Me.tbCDuties.Multiline = True
        Me.tbCDuties.Name = "tbCDuties"
        Me.tbCDuties.Size = New System.Drawing.Size(910, 87)
        Me.tbCDuties.TabIndex = 32
        '
        'tbCRSUIC
        '
        Me.tbCRSUIC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCRSUIC.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCRSUIC.Location = New System.Drawing.Point(687, 311)
        Me.tbCRSUIC.MaxLength = 5
        Me.tbCRSUIC.Name = "tbCRSUIC"
        Me.tbCRSUIC.Size = New System.Drawing.Size(84, 19)
        Me.tbCRSUIC.TabIndex = 28
        '
        'tbCRSTitle
        '
        Me.tbCRSTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCRSTitle.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCRSTitle.Location = New System.Drawing.Point(480, 311)
        Me.tbCRSTitle.MaxLength = 14
        Me.tbCRSTitle.Name = "tbCRSTitle"
        Me.tbCRSTitle.Size = New System.Drawing.Size(193, 19)
        Me.tbCRSTitle.TabIndex = 27
        '
        'tbCRSDesig
        '
        Me.tbCRSDesig.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCRSDesig.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCRSDesig.Location = New System.Drawing.Point(383, 311)
        Me.tbCRSDesig.MaxLength = 5
        Me.tbCRSDesig.Name = "tbCRSDesig"
        Me.tbCRSDesig.Size = New System.Drawing.Size(86, 19)
        Me.tbCRSDesig.TabIndex = 26
        '
        'tbCRSGrade
        '
        Me.tbCRSGrade.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCRSGrade.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCRSGrade.Location = New System.Drawing.Point(294, 311)
        Me.tbCRSGrade.MaxLength = 5
        Me.tbCRSGrade.Name = "tbCRSGrade"
        Me.tbCRSGrade.Size = New System.Drawing.Size(74, 19)
        Me.tbCRSGrade.TabIndex = 25
        '
        'tbCReportingSenior
        '
        Me.tbCReportingSenior.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCReportingSenior.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCReportingSenior.Location = New System.Drawing.Point(12, 311)
        Me.tbCReportingSenior.MaxLength = 18
        Me.tbCReportingSenior.Name = "tbCReportingSenior"
        Me.tbCReportingSenior.Size = New System.Drawing.Size(260, 19)
        Me.tbCReportingSenior.TabIndex = 24
        '
        'tbCPhysicalReadiness
        '
        Me.tbCPhysicalReadiness.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCPhysicalReadiness.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCPhysicalReadiness.Location = New System.Drawing.Point(548, 255)
        Me.tbCPhysicalReadiness.MaxLength = 4
        Me.tbCPhysicalReadiness.Name = "tbCPhysicalReadiness"
        Me.tbCPhysicalReadiness.Size = New System.Drawing.Size(127, 19)
        Me.tbCPhysicalReadiness.TabIndex = 22
        '
        'tbCShipStation
        '
        Me.tbCShipStation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCShipStation.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCShipStation.Location = New System.Drawing.Point(387, 130)
        Me.tbCShipStation.MaxLength = 18
        Me.tbCShipStation.Name = "tbCShipStation"
        Me.tbCShipStation.Size = New System.Drawing.Size(229, 19)
        Me.tbCShipStation.TabIndex = 10
        '
        'tbCRate1
        '
        Me.tbCRate1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCRate1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCRate1.Location = New System.Drawing.Point(438, 68)
        Me.tbCRate1.MaxLength = 5
        Me.tbCRate1.Name = "tbCRate1"
        Me.tbCRate1.Size = New System.Drawing.Size(107, 19)
        Me.tbCRate1.TabIndex = 2
        '
        'tbCDesig1
        '
        Me.tbCDesig1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCDesig1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCDesig1.Location = New System.Drawing.Point(597, 68)
        Me.tbCDesig1.MaxLength = 12
        Me.tbCDesig1.Name = "tbCDesig1"
        Me.tbCDesig1.Size = New System.Drawing.Size(122, 19)
        Me.tbCDesig1.TabIndex = 3
        '
        'tbCUIC
        '
        Me.tbCUIC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCUIC.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCUIC.Location = New System.Drawing.Point(260, 129)
        Me.tbCUIC.MaxLength = 5
        Me.tbCUIC.Name = "tbCUIC"
        Me.tbCUIC.Size = New System.Drawing.Size(91, 19)
        Me.tbCUIC.TabIndex = 9
        '
        'tbCName1
        '
        Me.tbCName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCName1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCName1.Location = New System.Drawing.Point(15, 68)
        Me.tbCName1.MaxLength = 27
        Me.tbCName1.Name = "tbCName1"
        Me.tbCName1.Size = New System.Drawing.Size(389, 19)
        Me.tbCName1.TabIndex = 1
        '
        'tbCAchievements
        '
        Me.tbCAchievements.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCAchievements.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCAchievements.Location = New System.Drawing.Point(11, 371)
        Me.tbCAchievements.MaxLength = 500
        Me.tbCAchievements.Multiline = True
        Me.tbCAchievements.Name = "tbCAchievements"
        Me.tbCAchievements.Size = New System.Drawing.Size(910, 87)
        Me.tbCAchievements.TabIndex = 30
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
        Me.Label364.Size = New System.Drawing.Size(277, 15)
        Me.Label364.TabIndex = 55
        Me.Label364.Text = "enter 30 and 31 from counseling worksheet and sign 32.)"
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.Location = New System.Drawing.Point(9, 582)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(287, 15)
        Me.Label365.TabIndex = 54
        Me.Label365.Text = "For Mid-Term Counseling Use. (When completing EVAL,"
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
        'tbCRSSSN
        '
        Me.tbCRSSSN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCRSSSN.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCRSSSN.Location = New System.Drawing.Point(799, 311)
        Me.tbCRSSSN.Mask = "000-00-0000"
        Me.tbCRSSSN.Name = "tbCRSSSN"
        Me.tbCRSSSN.Size = New System.Drawing.Size(138, 19)
        Me.tbCRSSSN.TabIndex = 29
        Me.tbCRSSSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'coCBilletSubcat
        '
        Me.coCBilletSubcat.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coCBilletSubcat.FormattingEnabled = True
        Me.coCBilletSubcat.Location = New System.Drawing.Point(729, 255)
        Me.coCBilletSubcat.MaxLength = 10
        Me.coCBilletSubcat.Name = "coCBilletSubcat"
        Me.coCBilletSubcat.Size = New System.Drawing.Size(174, 26)
        Me.coCBilletSubcat.TabIndex = 23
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
        'cbCConcurrent
        '
        Me.cbCConcurrent.AutoSize = True
        Me.cbCConcurrent.Location = New System.Drawing.Point(387, 262)
        Me.cbCConcurrent.Name = "cbCConcurrent"
        Me.cbCConcurrent.Size = New System.Drawing.Size(15, 14)
        Me.cbCConcurrent.TabIndex = 21
        Me.cbCConcurrent.UseVisualStyleBackColor = True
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
        'cbCRegular
        '
        Me.cbCRegular.AutoSize = True
        Me.cbCRegular.Location = New System.Drawing.Point(240, 261)
        Me.cbCRegular.Name = "cbCRegular"
        Me.cbCRegular.Size = New System.Drawing.Size(15, 14)
        Me.cbCRegular.TabIndex = 20
        Me.cbCRegular.UseVisualStyleBackColor = True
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
        'cbCNOB
        '
        Me.cbCNOB.AutoSize = True
        Me.cbCNOB.Location = New System.Drawing.Point(91, 261)
        Me.cbCNOB.Name = "cbCNOB"
        Me.cbCNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbCNOB.TabIndex = 19
        Me.cbCNOB.UseVisualStyleBackColor = True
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
        'dteCToDate
        '
        Me.dteCToDate.CustomFormat = " "
        Me.dteCToDate.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteCToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dteCToDate.Location = New System.Drawing.Point(794, 193)
        Me.dteCToDate.Name = "dteCToDate"
        Me.dteCToDate.Size = New System.Drawing.Size(119, 26)
        Me.dteCToDate.TabIndex = 18
        '
        'dteCFromDate
        '
        Me.dteCFromDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dteCFromDate.CustomFormat = " "
        Me.dteCFromDate.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteCFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dteCFromDate.Location = New System.Drawing.Point(613, 193)
        Me.dteCFromDate.Name = "dteCFromDate"
        Me.dteCFromDate.Size = New System.Drawing.Size(119, 26)
        Me.dteCFromDate.TabIndex = 17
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
        'cbCSpecial
        '
        Me.cbCSpecial.AutoSize = True
        Me.cbCSpecial.Location = New System.Drawing.Point(504, 202)
        Me.cbCSpecial.Name = "cbCSpecial"
        Me.cbCSpecial.Size = New System.Drawing.Size(15, 14)
        Me.cbCSpecial.TabIndex = 16
        Me.cbCSpecial.UseVisualStyleBackColor = True
        '
        'cbCFrocking
        '
        Me.cbCFrocking.AutoSize = True
        Me.cbCFrocking.Location = New System.Drawing.Point(386, 202)
        Me.cbCFrocking.Name = "cbCFrocking"
        Me.cbCFrocking.Size = New System.Drawing.Size(15, 14)
        Me.cbCFrocking.TabIndex = 15
        Me.cbCFrocking.UseVisualStyleBackColor = True
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.Location = New System.Drawing.Point(284, 184)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(90, 16)
        Me.Label385.TabIndex = 30
        Me.Label385.Text = "Detachment of"
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(284, 200)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(100, 16)
        Me.Label386.TabIndex = 29
        Me.Label386.Text = "Reporting Senior"
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.Location = New System.Drawing.Point(262, 200)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(26, 16)
        Me.Label387.TabIndex = 28
        Me.Label387.Text = "12."
        '
        'cbCDetInd
        '
        Me.cbCDetInd.AutoSize = True
        Me.cbCDetInd.Location = New System.Drawing.Point(240, 202)
        Me.cbCDetInd.Name = "cbCDetInd"
        Me.cbCDetInd.Size = New System.Drawing.Size(15, 14)
        Me.cbCDetInd.TabIndex = 14
        Me.cbCDetInd.UseVisualStyleBackColor = True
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
        'lblCPeriodic
        '
        Me.lblCPeriodic.AutoSize = True
        Me.lblCPeriodic.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCPeriodic.Location = New System.Drawing.Point(9, 200)
        Me.lblCPeriodic.Name = "lblCPeriodic"
        Me.lblCPeriodic.Size = New System.Drawing.Size(76, 16)
        Me.lblCPeriodic.TabIndex = 23
        Me.lblCPeriodic.Text = "10. Periodic"
        '
        'cbCPeriodic
        '
        Me.cbCPeriodic.AutoSize = True
        Me.cbCPeriodic.Location = New System.Drawing.Point(91, 202)
        Me.cbCPeriodic.Name = "cbCPeriodic"
        Me.cbCPeriodic.Size = New System.Drawing.Size(15, 14)
        Me.cbCPeriodic.TabIndex = 13
        Me.cbCPeriodic.UseVisualStyleBackColor = True
        '
        'lblCRptType
        '
        Me.lblCRptType.AutoSize = True
        Me.lblCRptType.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCRptType.Location = New System.Drawing.Point(9, 167)
        Me.lblCRptType.Name = "lblCRptType"
        Me.lblCRptType.Size = New System.Drawing.Size(130, 16)
        Me.lblCRptType.TabIndex = 7
        Me.lblCRptType.Text = "Occassion for Report"
        '
        'dteCDateReported
        '
        Me.dteCDateReported.CustomFormat = " "
        Me.dteCDateReported.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteCDateReported.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dteCDateReported.Location = New System.Drawing.Point(807, 127)
        Me.dteCDateReported.Name = "dteCDateReported"
        Me.dteCDateReported.Size = New System.Drawing.Size(119, 26)
        Me.dteCDateReported.TabIndex = 12
        '
        'lblCDateReported
        '
        Me.lblCDateReported.AutoSize = True
        Me.lblCDateReported.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCDateReported.Location = New System.Drawing.Point(801, 102)
        Me.lblCDateReported.Name = "lblCDateReported"
        Me.lblCDateReported.Size = New System.Drawing.Size(104, 16)
        Me.lblCDateReported.TabIndex = 10
        Me.lblCDateReported.Text = "9. Date Reported"
        '
        'coCPromotionStatus
        '
        Me.coCPromotionStatus.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coCPromotionStatus.FormattingEnabled = True
        Me.coCPromotionStatus.Location = New System.Drawing.Point(643, 128)
        Me.coCPromotionStatus.MaxLength = 8
        Me.coCPromotionStatus.Name = "coCPromotionStatus"
        Me.coCPromotionStatus.Size = New System.Drawing.Size(116, 26)
        Me.coCPromotionStatus.TabIndex = 11
        '
        'lblCPromotionStatus
        '
        Me.lblCPromotionStatus.AutoSize = True
        Me.lblCPromotionStatus.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCPromotionStatus.Location = New System.Drawing.Point(637, 105)
        Me.lblCPromotionStatus.Name = "lblCPromotionStatus"
        Me.lblCPromotionStatus.Size = New System.Drawing.Size(121, 16)
        Me.lblCPromotionStatus.TabIndex = 19
        Me.lblCPromotionStatus.Text = "8. Promotion Status"
        '
        'lblCType2
        '
        Me.lblCType2.AutoSize = True
        Me.lblCType2.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCType2.Location = New System.Drawing.Point(169, 120)
        Me.lblCType2.Name = "lblCType2"
        Me.lblCType2.Size = New System.Drawing.Size(29, 16)
        Me.lblCType2.TabIndex = 18
        Me.lblCType2.Text = "265"
        '
        'lblCShipStation
        '
        Me.lblCShipStation.AutoSize = True
        Me.lblCShipStation.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCShipStation.Location = New System.Drawing.Point(381, 105)
        Me.lblCShipStation.Name = "lblCShipStation"
        Me.lblCShipStation.Size = New System.Drawing.Size(91, 16)
        Me.lblCShipStation.TabIndex = 6
        Me.lblCShipStation.Text = "7. Ship/Station"
        '
        'lblCUIC
        '
        Me.lblCUIC.AutoSize = True
        Me.lblCUIC.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCUIC.Location = New System.Drawing.Point(254, 105)
        Me.lblCUIC.Name = "lblCUIC"
        Me.lblCUIC.Size = New System.Drawing.Size(46, 16)
        Me.lblCUIC.TabIndex = 17
        Me.lblCUIC.Text = "6. UIC"
        '
        'cbCATADSW
        '
        Me.cbCATADSW.AutoSize = True
        Me.cbCATADSW.Location = New System.Drawing.Point(174, 138)
        Me.cbCATADSW.Name = "cbCATADSW"
        Me.cbCATADSW.Size = New System.Drawing.Size(15, 14)
        Me.cbCATADSW.TabIndex = 8
        Me.cbCATADSW.UseVisualStyleBackColor = True
        '
        'cbCInactive
        '
        Me.cbCInactive.AutoSize = True
        Me.cbCInactive.Location = New System.Drawing.Point(119, 138)
        Me.cbCInactive.Name = "cbCInactive"
        Me.cbCInactive.Size = New System.Drawing.Size(15, 14)
        Me.cbCInactive.TabIndex = 7
        Me.cbCInactive.UseVisualStyleBackColor = True
        '
        'cbCTAR
        '
        Me.cbCTAR.AutoSize = True
        Me.cbCTAR.Location = New System.Drawing.Point(70, 138)
        Me.cbCTAR.Name = "cbCTAR"
        Me.cbCTAR.Size = New System.Drawing.Size(15, 14)
        Me.cbCTAR.TabIndex = 6
        Me.cbCTAR.UseVisualStyleBackColor = True
        '
        'cbCActive
        '
        Me.cbCActive.AutoSize = True
        Me.cbCActive.Location = New System.Drawing.Point(34, 138)
        Me.cbCActive.Name = "cbCActive"
        Me.cbCActive.Size = New System.Drawing.Size(15, 14)
        Me.cbCActive.TabIndex = 5
        Me.cbCActive.UseVisualStyleBackColor = True
        '
        'lblCType1
        '
        Me.lblCType1.AutoSize = True
        Me.lblCType1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCType1.Location = New System.Drawing.Point(10, 105)
        Me.lblCType1.Name = "lblCType1"
        Me.lblCType1.Size = New System.Drawing.Size(215, 16)
        Me.lblCType1.TabIndex = 5
        Me.lblCType1.Text = "5. ACT   FTS   INACT   AT/ADSW"
        '
        'tbCSSN1
        '
        Me.tbCSSN1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCSSN1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCSSN1.Location = New System.Drawing.Point(790, 68)
        Me.tbCSSN1.Mask = "000-00-0000"
        Me.tbCSSN1.Name = "tbCSSN1"
        Me.tbCSSN1.Size = New System.Drawing.Size(124, 19)
        Me.tbCSSN1.TabIndex = 4
        Me.tbCSSN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCSSN1
        '
        Me.lblCSSN1.AutoSize = True
        Me.lblCSSN1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCSSN1.Location = New System.Drawing.Point(786, 45)
        Me.lblCSSN1.Name = "lblCSSN1"
        Me.lblCSSN1.Size = New System.Drawing.Size(49, 16)
        Me.lblCSSN1.TabIndex = 10
        Me.lblCSSN1.Text = "4. SSN"
        '
        'lblCDesig1
        '
        Me.lblCDesig1.AutoSize = True
        Me.lblCDesig1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCDesig1.Location = New System.Drawing.Point(591, 44)
        Me.lblCDesig1.Name = "lblCDesig1"
        Me.lblCDesig1.Size = New System.Drawing.Size(55, 16)
        Me.lblCDesig1.TabIndex = 8
        Me.lblCDesig1.Text = "3. Desig"
        '
        'lblCRate1
        '
        Me.lblCRate1.AutoSize = True
        Me.lblCRate1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCRate1.Location = New System.Drawing.Point(432, 44)
        Me.lblCRate1.Name = "lblCRate1"
        Me.lblCRate1.Size = New System.Drawing.Size(88, 16)
        Me.lblCRate1.TabIndex = 6
        Me.lblCRate1.Text = "2. Grade/Rate"
        '
        'lblCName1
        '
        Me.lblCName1.AutoSize = True
        Me.lblCName1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCName1.Location = New System.Drawing.Point(9, 44)
        Me.lblCName1.Name = "lblCName1"
        Me.lblCName1.Size = New System.Drawing.Size(188, 16)
        Me.lblCName1.TabIndex = 4
        Me.lblCName1.Text = "1. Name (Last, First MI Suffix)"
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
        'lblCRpt1
        '
        Me.lblCRpt1.AutoSize = True
        Me.lblCRpt1.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCRpt1.Location = New System.Drawing.Point(2, 7)
        Me.lblCRpt1.Name = "lblCRpt1"
        Me.lblCRpt1.Size = New System.Drawing.Size(411, 22)
        Me.lblCRpt1.TabIndex = 0
        Me.lblCRpt1.Text = "Evaluation Report && Counseling Record (E7-E9)"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape42, Me.LineShape41, Me.LineShape40, Me.LineShape39, Me.LineShape38, Me.LineShape37, Me.LineShape36, Me.LineShape35, Me.LineShape34, Me.LineShape33, Me.LineShape32, Me.LineShape31, Me.LineShape30, Me.LineShape29, Me.LineShape28, Me.LineShape27, Me.LineShape26, Me.LineShape25, Me.LineShape24, Me.LineShape23, Me.LineShape22, Me.LineShape21, Me.LineShape20, Me.LineShape19, Me.LineShape18, Me.LineShape17, Me.LineShape16, Me.LineShape15, Me.LineShape14, Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(980, 1742)
        Me.ShapeContainer1.TabIndex = 203
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape42
        '
        Me.LineShape42.Name = "LineShape42"
        Me.LineShape42.X1 = 959
        Me.LineShape42.X2 = 959
        Me.LineShape42.Y1 = 35
        Me.LineShape42.Y2 = 1721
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
        Me.LineShape40.Y1 = 1721
        Me.LineShape40.Y2 = 1721
        '
        'LineShape39
        '
        Me.LineShape39.Name = "LineShape39"
        Me.LineShape39.X1 = 0
        Me.LineShape39.X2 = 958
        Me.LineShape39.Y1 = 1556
        Me.LineShape39.Y2 = 1556
        '
        'LineShape38
        '
        Me.LineShape38.Name = "LineShape38"
        Me.LineShape38.X1 = 0
        Me.LineShape38.X2 = 958
        Me.LineShape38.Y1 = 1398
        Me.LineShape38.Y2 = 1398
        '
        'LineShape37
        '
        Me.LineShape37.Name = "LineShape37"
        Me.LineShape37.X1 = 0
        Me.LineShape37.X2 = 958
        Me.LineShape37.Y1 = 1170
        Me.LineShape37.Y2 = 1170
        '
        'LineShape36
        '
        Me.LineShape36.Name = "LineShape36"
        Me.LineShape36.X1 = 0
        Me.LineShape36.X2 = 958
        Me.LineShape36.Y1 = 970
        Me.LineShape36.Y2 = 970
        '
        'LineShape35
        '
        Me.LineShape35.Name = "LineShape35"
        Me.LineShape35.X1 = 714
        Me.LineShape35.X2 = 714
        Me.LineShape35.Y1 = 687
        Me.LineShape35.Y2 = 1721
        '
        'LineShape34
        '
        Me.LineShape34.Name = "LineShape34"
        Me.LineShape34.X1 = 649
        Me.LineShape34.X2 = 649
        Me.LineShape34.Y1 = 687
        Me.LineShape34.Y2 = 1721
        '
        'LineShape33
        '
        Me.LineShape33.Name = "LineShape33"
        Me.LineShape33.X1 = 412
        Me.LineShape33.X2 = 412
        Me.LineShape33.Y1 = 687
        Me.LineShape33.Y2 = 1721
        '
        'LineShape32
        '
        Me.LineShape32.Name = "LineShape32"
        Me.LineShape32.X1 = 356
        Me.LineShape32.X2 = 356
        Me.LineShape32.Y1 = 687
        Me.LineShape32.Y2 = 1721
        '
        'LineShape31
        '
        Me.LineShape31.Name = "LineShape31"
        Me.LineShape31.X1 = 134
        Me.LineShape31.X2 = 134
        Me.LineShape31.Y1 = 687
        Me.LineShape31.Y2 = 1721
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
        'tabChief
        '
        Me.tabChief.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.tabChief.Controls.Add(Me.tabCFront)
        Me.tabChief.Controls.Add(Me.tabCBack)
        Me.tabChief.Location = New System.Drawing.Point(3, 27)
        Me.tabChief.Multiline = True
        Me.tabChief.Name = "tabChief"
        Me.tabChief.SelectedIndex = 0
        Me.tabChief.Size = New System.Drawing.Size(1007, 522)
        Me.tabChief.TabIndex = 0
        '
        'NF_Chief
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 566)
        Me.Controls.Add(Me.tabChief)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "NF_Chief"
        Me.Text = "NAVFIT98A - Chief Evaluation"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.tabCBack.ResumeLayout(False)
        Me.tabCBack.PerformLayout()
        Me.tabCFront.ResumeLayout(False)
        Me.tabCFront.PerformLayout()
        Me.tabChief.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
