Partial Class NF_Eval
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NF_Eval))
        'Label357
        '
        Label357.AutoSize = True
        Label357.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label357.Location = New System.Drawing.Point(29, 716)
        Label357.Name = "Label357"
        Label357.Size = New System.Drawing.Size(57, 16)
        Label357.TabIndex = 63
        Label357.Text = "TRAITS"
        '
        'Label358
        '
        Label358.AutoSize = True
        Label358.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label358.Location = New System.Drawing.Point(10, 698)
        Label358.Name = "Label358"
        Label358.Size = New System.Drawing.Size(108, 16)
        Label358.TabIndex = 54
        Label358.Text = "PERFORMANCE"
        '
        'Label359
        '
        Label359.AutoSize = True
        Label359.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label359.Location = New System.Drawing.Point(4, 664)
        Label359.Name = "Label359"
        Label359.Size = New System.Drawing.Size(838, 16)
        Label359.TabIndex = 62
        Label359.Text = "standards; 4.0 - Exceeds most 3.0 standards; 5.0 - meets overall criteria and most " & _
    "of the specific standards for 5.0. Standards are not all inclusive."
        '
        'Label360
        '
        Label360.AutoSize = True
        Label360.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label360.Location = New System.Drawing.Point(4, 647)
        Label360.Name = "Label360"
        Label360.Size = New System.Drawing.Size(912, 16)
        Label360.TabIndex = 61
        Label360.Text = "PERFORMANCE TRAITS: 1.0 - Below standards/not progressing or UNSAT in any one sta" & _
    "ndard; 2.0 - Does not yet meet all 3.0 standards; 3.0 - Meets all 3.0"
        '
        'Label361
        '
        Label361.AutoSize = True
        Label361.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label361.Location = New System.Drawing.Point(657, 582)
        Label361.Name = "Label361"
        Label361.Size = New System.Drawing.Size(220, 16)
        Label361.TabIndex = 60
        Label361.Text = "32. Signature of Individual Counseled"
        '
        'tbECounselor
        '
        tbECounselor.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbECounselor.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbECounselor.Location = New System.Drawing.Point(455, 603)
        tbECounselor.MaxLength = 20
        tbECounselor.Name = "tbECounselor"
        tbECounselor.Size = New System.Drawing.Size(194, 19)
        tbECounselor.TabIndex = 34
        '
        'tbEPrimaryDuty
        '
        tbEPrimaryDuty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tbEPrimaryDuty.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbEPrimaryDuty.Location = New System.Drawing.Point(16, 482)
        tbEPrimaryDuty.MaxLength = 14
        tbEPrimaryDuty.Name = "tbEPrimaryDuty"
        tbEPrimaryDuty.Size = New System.Drawing.Size(172, 24)
        tbEPrimaryDuty.TabIndex = 31
        '
        'tbEDuties
        '
        tbEDuties.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbEDuties.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbEDuties.Location = New System.Drawing.Point(11, 487)
        tbEDuties.MaxLength = 500
        tbEDuties.Multiline = True
        tbEDuties.Name = "tbEDuties"
        tbEDuties.Size = New System.Drawing.Size(910, 87)
        tbEDuties.TabIndex = 32
        '
        'tbERSUIC
        '
        tbERSUIC.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbERSUIC.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbERSUIC.Location = New System.Drawing.Point(687, 311)
        tbERSUIC.MaxLength = 5
        tbERSUIC.Name = "tbERSUIC"
        tbERSUIC.Size = New System.Drawing.Size(84, 19)
        tbERSUIC.TabIndex = 28
        '
        'tbERSTitle
        '
        tbERSTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbERSTitle.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbERSTitle.Location = New System.Drawing.Point(480, 311)
        tbERSTitle.MaxLength = 14
        tbERSTitle.Name = "tbERSTitle"
        tbERSTitle.Size = New System.Drawing.Size(193, 19)
        tbERSTitle.TabIndex = 27
        '
        'tbERSDesig
        '
        tbERSDesig.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbERSDesig.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbERSDesig.Location = New System.Drawing.Point(383, 311)
        tbERSDesig.MaxLength = 5
        tbERSDesig.Name = "tbERSDesig"
        tbERSDesig.Size = New System.Drawing.Size(86, 19)
        tbERSDesig.TabIndex = 26
        '
        'tbERSGrade
        '
        tbERSGrade.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbERSGrade.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbERSGrade.Location = New System.Drawing.Point(294, 311)
        tbERSGrade.MaxLength = 5
        tbERSGrade.Name = "tbERSGrade"
        tbERSGrade.Size = New System.Drawing.Size(74, 19)
        tbERSGrade.TabIndex = 25
        '
        'tbEReportingSenior
        '
        tbEReportingSenior.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbEReportingSenior.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbEReportingSenior.Location = New System.Drawing.Point(12, 311)
        tbEReportingSenior.MaxLength = 18
        tbEReportingSenior.Name = "tbEReportingSenior"
        tbEReportingSenior.Size = New System.Drawing.Size(260, 19)
        tbEReportingSenior.TabIndex = 24
        '
        'tbEPhysicalReadiness
        '
        tbEPhysicalReadiness.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbEPhysicalReadiness.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbEPhysicalReadiness.Location = New System.Drawing.Point(548, 255)
        tbEPhysicalReadiness.MaxLength = 4
        tbEPhysicalReadiness.Name = "tbEPhysicalReadiness"
        tbEPhysicalReadiness.Size = New System.Drawing.Size(127, 19)
        tbEPhysicalReadiness.TabIndex = 22
        '
        'tbEShipStation
        '
        tbEShipStation.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbEShipStation.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbEShipStation.Location = New System.Drawing.Point(387, 130)
        tbEShipStation.MaxLength = 18
        tbEShipStation.Name = "tbEShipStation"
        tbEShipStation.Size = New System.Drawing.Size(229, 19)
        tbEShipStation.TabIndex = 10
        '
        'tbERate1
        '
        tbERate1.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbERate1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbERate1.Location = New System.Drawing.Point(438, 68)
        tbERate1.MaxLength = 5
        tbERate1.Name = "tbERate1"
        tbERate1.Size = New System.Drawing.Size(107, 19)
        tbERate1.TabIndex = 2
        '
        'tbEDesig1
        '
        tbEDesig1.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbEDesig1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbEDesig1.Location = New System.Drawing.Point(597, 68)
        tbEDesig1.MaxLength = 12
        tbEDesig1.Name = "tbEDesig1"
        tbEDesig1.Size = New System.Drawing.Size(122, 19)
        tbEDesig1.TabIndex = 3
        '
        'tbEUIC
        '
        tbEUIC.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbEUIC.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbEUIC.Location = New System.Drawing.Point(260, 129)
        tbEUIC.MaxLength = 5
        tbEUIC.Name = "tbEUIC"
        tbEUIC.Size = New System.Drawing.Size(91, 19)
        tbEUIC.TabIndex = 9
        '
        'tbEName1
        '
        tbEName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbEName1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbEName1.Location = New System.Drawing.Point(15, 68)
        tbEName1.MaxLength = 27
        tbEName1.Name = "tbEName1"
        tbEName1.Size = New System.Drawing.Size(389, 19)
        tbEName1.TabIndex = 1
        '
        'tbEAchievements
        '
        tbEAchievements.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbEAchievements.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbEAchievements.Location = New System.Drawing.Point(11, 371)
        tbEAchievements.MaxLength = 500
        tbEAchievements.Multiline = True
        tbEAchievements.Name = "tbEAchievements"
        tbEAchievements.Size = New System.Drawing.Size(910, 87)
        tbEAchievements.TabIndex = 30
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
        'tbERSSSN
        '
        tbERSSSN.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbERSSSN.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbERSSSN.Location = New System.Drawing.Point(799, 311)
        tbERSSSN.Mask = "000-00-0000"
        tbERSSSN.Name = "tbERSSSN"
        tbERSSSN.Size = New System.Drawing.Size(138, 19)
        tbERSSSN.TabIndex = 29
        tbERSSSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'coEBilletSubcat
        '
        coEBilletSubcat.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        coEBilletSubcat.FormattingEnabled = True
        coEBilletSubcat.Location = New System.Drawing.Point(729, 255)
        coEBilletSubcat.MaxLength = 10
        coEBilletSubcat.Name = "coEBilletSubcat"
        coEBilletSubcat.Size = New System.Drawing.Size(174, 26)
        coEBilletSubcat.TabIndex = 23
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
        'cbEConcurrent
        '
        cbEConcurrent.AutoSize = True
        cbEConcurrent.Location = New System.Drawing.Point(387, 262)
        cbEConcurrent.Name = "cbEConcurrent"
        cbEConcurrent.Size = New System.Drawing.Size(15, 14)
        cbEConcurrent.TabIndex = 21
        cbEConcurrent.UseVisualStyleBackColor = True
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
        'cbERegular
        '
        cbERegular.AutoSize = True
        cbERegular.Location = New System.Drawing.Point(240, 261)
        cbERegular.Name = "cbERegular"
        cbERegular.Size = New System.Drawing.Size(15, 14)
        cbERegular.TabIndex = 20
        cbERegular.UseVisualStyleBackColor = True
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
        'cbENOB
        '
        cbENOB.AutoSize = True
        cbENOB.Location = New System.Drawing.Point(91, 261)
        cbENOB.Name = "cbENOB"
        cbENOB.Size = New System.Drawing.Size(15, 14)
        cbENOB.TabIndex = 19
        cbENOB.UseVisualStyleBackColor = True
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
        'dteEToDate
        '
        dteEToDate.CustomFormat = " "
        dteEToDate.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dteEToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        dteEToDate.Location = New System.Drawing.Point(794, 193)
        dteEToDate.Name = "dteEToDate"
        dteEToDate.Size = New System.Drawing.Size(119, 26)
        dteEToDate.TabIndex = 18
        '
        'dteEFromDate
        '
        dteEFromDate.Cursor = System.Windows.Forms.Cursors.IBeam
        dteEFromDate.CustomFormat = " "
        dteEFromDate.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dteEFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        dteEFromDate.Location = New System.Drawing.Point(613, 193)
        dteEFromDate.Name = "dteEFromDate"
        dteEFromDate.Size = New System.Drawing.Size(119, 26)
        dteEFromDate.TabIndex = 17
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
        'cbESpecial
        '
        cbESpecial.AutoSize = True
        cbESpecial.Location = New System.Drawing.Point(504, 202)
        cbESpecial.Name = "cbESpecial"
        cbESpecial.Size = New System.Drawing.Size(15, 14)
        cbESpecial.TabIndex = 16
        cbESpecial.UseVisualStyleBackColor = True
        '
        'cbEFrocking
        '
        cbEFrocking.AutoSize = True
        cbEFrocking.Location = New System.Drawing.Point(386, 202)
        cbEFrocking.Name = "cbEFrocking"
        cbEFrocking.Size = New System.Drawing.Size(15, 14)
        cbEFrocking.TabIndex = 15
        cbEFrocking.UseVisualStyleBackColor = True
        '
        'Label385
        '
        Label385.AutoSize = True
        Label385.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label385.Location = New System.Drawing.Point(314, 184)
        Label385.Name = "Label385"
        Label385.Size = New System.Drawing.Size(71, 16)
        Label385.TabIndex = 30
        Label385.Text = "Promotion/"
        '
        'Label386
        '
        Label386.AutoSize = True
        Label386.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label386.Location = New System.Drawing.Point(314, 200)
        Label386.Name = "Label386"
        Label386.Size = New System.Drawing.Size(59, 16)
        Label386.TabIndex = 29
        Label386.Text = "Frocking"
        '
        'Label387
        '
        Label387.AutoSize = True
        Label387.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label387.Location = New System.Drawing.Point(282, 200)
        Label387.Name = "Label387"
        Label387.Size = New System.Drawing.Size(26, 16)
        Label387.TabIndex = 28
        Label387.Text = "12."
        '
        'cbEDetInd
        '
        cbEDetInd.AutoSize = True
        cbEDetInd.Location = New System.Drawing.Point(240, 202)
        cbEDetInd.Name = "cbEDetInd"
        cbEDetInd.Size = New System.Drawing.Size(15, 14)
        cbEDetInd.TabIndex = 14
        cbEDetInd.UseVisualStyleBackColor = True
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
        'lblEPeriodic
        '
        lblEPeriodic.AutoSize = True
        lblEPeriodic.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEPeriodic.Location = New System.Drawing.Point(9, 200)
        lblEPeriodic.Name = "lblEPeriodic"
        lblEPeriodic.Size = New System.Drawing.Size(76, 16)
        lblEPeriodic.TabIndex = 23
        lblEPeriodic.Text = "10. Periodic"
        '
        'cbEPeriodic
        '
        cbEPeriodic.AutoSize = True
        cbEPeriodic.Location = New System.Drawing.Point(91, 202)
        cbEPeriodic.Name = "cbEPeriodic"
        cbEPeriodic.Size = New System.Drawing.Size(15, 14)
        cbEPeriodic.TabIndex = 13
        cbEPeriodic.UseVisualStyleBackColor = True
        '
        'lblERptType
        '
        lblERptType.AutoSize = True
        lblERptType.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblERptType.Location = New System.Drawing.Point(9, 167)
        lblERptType.Name = "lblERptType"
        lblERptType.Size = New System.Drawing.Size(130, 16)
        lblERptType.TabIndex = 7
        lblERptType.Text = "Occassion for Report"
        '
        'dteEDateReported
        '
        dteEDateReported.CustomFormat = " "
        dteEDateReported.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dteEDateReported.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        dteEDateReported.Location = New System.Drawing.Point(807, 127)
        dteEDateReported.Name = "dteEDateReported"
        dteEDateReported.Size = New System.Drawing.Size(119, 26)
        dteEDateReported.TabIndex = 12
        '
        'lblEDateReported
        '
        lblEDateReported.AutoSize = True
        lblEDateReported.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEDateReported.Location = New System.Drawing.Point(801, 102)
        lblEDateReported.Name = "lblEDateReported"
        lblEDateReported.Size = New System.Drawing.Size(104, 16)
        lblEDateReported.TabIndex = 10
        lblEDateReported.Text = "9. Date Reported"
        '
        'coEPromotionStatus
        '
        coEPromotionStatus.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        coEPromotionStatus.FormattingEnabled = True
        coEPromotionStatus.Location = New System.Drawing.Point(643, 128)
        coEPromotionStatus.MaxLength = 8
        coEPromotionStatus.Name = "coEPromotionStatus"
        coEPromotionStatus.Size = New System.Drawing.Size(116, 26)
        coEPromotionStatus.TabIndex = 11
        '
        'lblEPromotionStatus
        '
        lblEPromotionStatus.AutoSize = True
        lblEPromotionStatus.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEPromotionStatus.Location = New System.Drawing.Point(637, 105)
        lblEPromotionStatus.Name = "lblEPromotionStatus"
        lblEPromotionStatus.Size = New System.Drawing.Size(121, 16)
        lblEPromotionStatus.TabIndex = 19
        lblEPromotionStatus.Text = "8. Promotion Status"
        '
        'lblEType2
        '
        lblEType2.AutoSize = True
        lblEType2.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEType2.Location = New System.Drawing.Point(169, 120)
        lblEType2.Name = "lblEType2"
        lblEType2.Size = New System.Drawing.Size(29, 16)
        lblEType2.TabIndex = 18
        lblEType2.Text = "265"
        '
        'lblEShipStation
        '
        lblEShipStation.AutoSize = True
        lblEShipStation.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEShipStation.Location = New System.Drawing.Point(381, 105)
        lblEShipStation.Name = "lblEShipStation"
        lblEShipStation.Size = New System.Drawing.Size(91, 16)
        lblEShipStation.TabIndex = 6
        lblEShipStation.Text = "7. Ship/Station"
        '
        'lblEUIC
        '
        lblEUIC.AutoSize = True
        lblEUIC.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEUIC.Location = New System.Drawing.Point(254, 105)
        lblEUIC.Name = "lblEUIC"
        lblEUIC.Size = New System.Drawing.Size(46, 16)
        lblEUIC.TabIndex = 17
        lblEUIC.Text = "6. UIC"
        '
        'cbEATADSW
        '
        cbEATADSW.AutoSize = True
        cbEATADSW.Location = New System.Drawing.Point(174, 138)
        cbEATADSW.Name = "cbEATADSW"
        cbEATADSW.Size = New System.Drawing.Size(15, 14)
        cbEATADSW.TabIndex = 8
        cbEATADSW.UseVisualStyleBackColor = True
        '
        'cbEInactive
        '
        cbEInactive.AutoSize = True
        cbEInactive.Location = New System.Drawing.Point(119, 138)
        cbEInactive.Name = "cbEInactive"
        cbEInactive.Size = New System.Drawing.Size(15, 14)
        cbEInactive.TabIndex = 7
        cbEInactive.UseVisualStyleBackColor = True
        '
        'cbETAR
        '
        cbETAR.AutoSize = True
        cbETAR.Location = New System.Drawing.Point(70, 138)
        cbETAR.Name = "cbETAR"
        cbETAR.Size = New System.Drawing.Size(15, 14)
        cbETAR.TabIndex = 6
        cbETAR.UseVisualStyleBackColor = True
        '
        'cbEActive
        '
        cbEActive.AutoSize = True
        cbEActive.Location = New System.Drawing.Point(34, 138)
        cbEActive.Name = "cbEActive"
        cbEActive.Size = New System.Drawing.Size(15, 14)
        cbEActive.TabIndex = 5
        cbEActive.UseVisualStyleBackColor = True
        '
        'lblEType1
        '
        lblEType1.AutoSize = True
        lblEType1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEType1.Location = New System.Drawing.Point(10, 105)
        lblEType1.Name = "lblEType1"
        lblEType1.Size = New System.Drawing.Size(215, 16)
        lblEType1.TabIndex = 5
        lblEType1.Text = "5. ACT   FTS   INACT   AT/ADSW"
        '
        'tbESSN1
        '
        tbESSN1.BorderStyle = System.Windows.Forms.BorderStyle.None
        tbESSN1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbESSN1.Location = New System.Drawing.Point(790, 68)
        tbESSN1.Mask = "000-00-0000"
        tbESSN1.Name = "tbESSN1"
        tbESSN1.Size = New System.Drawing.Size(124, 19)
        tbESSN1.TabIndex = 4
        tbESSN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblESSN1
        '
        lblESSN1.AutoSize = True
        lblESSN1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblESSN1.Location = New System.Drawing.Point(786, 45)
        lblESSN1.Name = "lblESSN1"
        lblESSN1.Size = New System.Drawing.Size(49, 16)
        lblESSN1.TabIndex = 10
        lblESSN1.Text = "4. SSN"
        '
        'lblEDesig1
        '
        lblEDesig1.AutoSize = True
        lblEDesig1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEDesig1.Location = New System.Drawing.Point(591, 44)
        lblEDesig1.Name = "lblEDesig1"
        lblEDesig1.Size = New System.Drawing.Size(55, 16)
        lblEDesig1.TabIndex = 8
        lblEDesig1.Text = "3. Desig"
        '
        'lblERate1
        '
        lblERate1.AutoSize = True
        lblERate1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblERate1.Location = New System.Drawing.Point(432, 44)
        lblERate1.Name = "lblERate1"
        lblERate1.Size = New System.Drawing.Size(48, 16)
        lblERate1.TabIndex = 6
        lblERate1.Text = "2. Rate"
        '
        'lblEName1
        '
        lblEName1.AutoSize = True
        lblEName1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEName1.Location = New System.Drawing.Point(9, 44)
        lblEName1.Name = "lblEName1"
        lblEName1.Size = New System.Drawing.Size(188, 16)
        lblEName1.TabIndex = 4
        lblEName1.Text = "1. Name (Last, First MI Suffix)"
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
        'lblERpt1
        '
        lblERpt1.AutoSize = True
        lblERpt1.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblERpt1.Location = New System.Drawing.Point(2, 7)
        lblERpt1.Name = "lblERpt1"
        lblERpt1.Size = New System.Drawing.Size(411, 22)
        lblERpt1.TabIndex = 0
        lblERpt1.Text = "Evaluation Report && Counseling Record (E1-E6)"
        '
        'ShapeContainer1
        '
        ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer1.Name = "ShapeContainer1"
        ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {LineShape42, LineShape41, LineShape40, LineShape39, LineShape38, LineShape37, LineShape36, LineShape35, LineShape34, LineShape33, LineShape32, LineShape31, LineShape30, LineShape29, LineShape28, LineShape27, LineShape26, LineShape25, LineShape24, LineShape23, LineShape22, LineShape21, LineShape20, LineShape19, LineShape18, LineShape17, LineShape16, LineShape15, LineShape14, LineShape13, LineShape12, LineShape11, LineShape10, LineShape9, LineShape8, LineShape7, LineShape6, LineShape5, LineShape4, LineShape3, LineShape2, LineShape1})
        ShapeContainer1.Size = New System.Drawing.Size(980, 1571)
        ShapeContainer1.TabIndex = 203
        ShapeContainer1.TabStop = False
        '
        'LineShape42
        '
        LineShape42.Name = "LineShape42"
        LineShape42.X1 = 959
        LineShape42.X2 = 959
        LineShape42.Y1 = 35
        LineShape42.Y2 = 1550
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
        LineShape40.Y1 = 1550
        LineShape40.Y2 = 1550
        '
        'LineShape39
        '
        LineShape39.Name = "LineShape39"
        LineShape39.X1 = 0
        LineShape39.X2 = 958
        LineShape39.Y1 = 1385
        LineShape39.Y2 = 1385
        '
        'LineShape38
        '
        LineShape38.Name = "LineShape38"
        LineShape38.X1 = 0
        LineShape38.X2 = 958
        LineShape38.Y1 = 1232
        LineShape38.Y2 = 1232
        '
        'LineShape37
        '
        LineShape37.Name = "LineShape37"
        LineShape37.X1 = 0
        LineShape37.X2 = 958
        LineShape37.Y1 = 1058
        LineShape37.Y2 = 1058
        '
        'LineShape36
        '
        LineShape36.Name = "LineShape36"
        LineShape36.X1 = 0
        LineShape36.X2 = 958
        LineShape36.Y1 = 893
        LineShape36.Y2 = 893
        '
        'LineShape35
        '
        LineShape35.Name = "LineShape35"
        LineShape35.X1 = 714
        LineShape35.X2 = 714
        LineShape35.Y1 = 687
        LineShape35.Y2 = 1550
        '
        'LineShape34
        '
        LineShape34.Name = "LineShape34"
        LineShape34.X1 = 649
        LineShape34.X2 = 649
        LineShape34.Y1 = 687
        LineShape34.Y2 = 1550
        '
        'LineShape33
        '
        LineShape33.Name = "LineShape33"
        LineShape33.X1 = 412
        LineShape33.X2 = 412
        LineShape33.Y1 = 687
        LineShape33.Y2 = 1550
        '
        'LineShape32
        '
        LineShape32.Name = "LineShape32"
        LineShape32.X1 = 356
        LineShape32.X2 = 356
        LineShape32.Y1 = 687
        LineShape32.Y2 = 1550
        '
        'LineShape31
        '
        LineShape31.Name = "LineShape31"
        LineShape31.X1 = 134
        LineShape31.X2 = 134
        LineShape31.Y1 = 687
        LineShape31.Y2 = 1550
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
        'tabEval
        '
        tabEval.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        tabEval.Controls.Add(tabEFront)
        tabEval.Controls.Add(tabEBack)
        tabEval.Location = New System.Drawing.Point(3, 27)
        tabEval.Multiline = True
        tabEval.Name = "tabEval"
        tabEval.SelectedIndex = 0
        tabEval.Size = New System.Drawing.Size(1007, 522)
        tabEval.TabIndex = 0
        '
        'NF_Eval
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 566)
        Me.Controls.Add(tabEval)
        Me.Controls.Add(MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = MenuStrip1
        Me.Name = "NF_Eval"
        Me.Text = "NAVFIT98A - Evaluation"
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        tabEBack.ResumeLayout(False)
        tabEBack.PerformLayout()
        tabEFront.ResumeLayout(False)
        tabEFront.PerformLayout()
        tabEval.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
