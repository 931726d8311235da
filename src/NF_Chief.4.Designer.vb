Partial Class NF_Chief
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'tabCFront
        '
        Me.tabCFront.Controls.Add(Me.Label329)
        Me.tabCFront.Controls.Add(Me.Label332)
        Me.tabCFront.Controls.Add(Me.Label338)
        Me.tabCFront.Controls.Add(Me.Label344)
        Me.tabCFront.Controls.Add(Me.Label345)
        Me.tabCFront.Controls.Add(Me.Label346)
        Me.tabCFront.Controls.Add(Me.Label347)
        Me.tabCFront.Controls.Add(Me.Label348)
        Me.tabCFront.Controls.Add(Me.Label349)
        Me.tabCFront.Controls.Add(Me.Label350)
        Me.tabCFront.Controls.Add(Me.Label351)
        Me.tabCFront.Controls.Add(Me.Label352)
        Me.tabCFront.Controls.Add(Me.Label353)
        Me.tabCFront.Controls.Add(Me.Label354)
        Me.tabCFront.Controls.Add(Me.Label355)
        Me.tabCFront.Controls.Add(Me.Label356)
        Me.tabCFront.Controls.Add(Me.Label357)
        Me.tabCFront.Controls.Add(Me.Label358)
        Me.tabCFront.Controls.Add(Me.Label359)
        Me.tabCFront.Controls.Add(Me.Label360)
        Me.tabCFront.Controls.Add(Me.Label361)
        Me.tabCFront.Controls.Add(Me.tbCCounselor)
        Me.tabCFront.Controls.Add(Me.tbCPrimaryDuty)
        Me.tabCFront.Controls.Add(Me.tbCDuties)
        Me.tabCFront.Controls.Add(Me.tbCRSUIC)
        Me.tabCFront.Controls.Add(Me.tbCRSTitle)
        Me.tabCFront.Controls.Add(Me.tbCRSDesig)
        Me.tabCFront.Controls.Add(Me.tbCRSGrade)
        Me.tabCFront.Controls.Add(Me.tbCReportingSenior)
        Me.tabCFront.Controls.Add(Me.tbCPhysicalReadiness)
        Me.tabCFront.Controls.Add(Me.tbCShipStation)
        Me.tabCFront.Controls.Add(Me.tbCRate1)
        Me.tabCFront.Controls.Add(Me.tbCDesig1)
        Me.tabCFront.Controls.Add(Me.tbCUIC)
        Me.tabCFront.Controls.Add(Me.tbCName1)
        Me.tabCFront.Controls.Add(Me.tbCAchievements)
        Me.tabCFront.Controls.Add(Me.Label362)
        Me.tabCFront.Controls.Add(Me.Label363)
        Me.tabCFront.Controls.Add(Me.Label364)
        Me.tabCFront.Controls.Add(Me.Label365)
        Me.tabCFront.Controls.Add(Me.Label366)
        Me.tabCFront.Controls.Add(Me.Label367)
        Me.tabCFront.Controls.Add(Me.tbCRSSSN)
        Me.tabCFront.Controls.Add(Me.Label368)
        Me.tabCFront.Controls.Add(Me.Label369)
        Me.tabCFront.Controls.Add(Me.Label370)
        Me.tabCFront.Controls.Add(Me.Label371)
        Me.tabCFront.Controls.Add(Me.Label372)
        Me.tabCFront.Controls.Add(Me.Label373)
        Me.tabCFront.Controls.Add(Me.coCBilletSubcat)
        Me.tabCFront.Controls.Add(Me.Label374)
        Me.tabCFront.Controls.Add(Me.Label375)
        Me.tabCFront.Controls.Add(Me.Label376)
        Me.tabCFront.Controls.Add(Me.cbCConcurrent)
        Me.tabCFront.Controls.Add(Me.Label377)
        Me.tabCFront.Controls.Add(Me.cbCRegular)
        Me.tabCFront.Controls.Add(Me.Label378)
        Me.tabCFront.Controls.Add(Me.cbCNOB)
        Me.tabCFront.Controls.Add(Me.Label379)
        Me.tabCFront.Controls.Add(Me.Label380)
        Me.tabCFront.Controls.Add(Me.dteCToDate)
        Me.tabCFront.Controls.Add(Me.dteCFromDate)
        Me.tabCFront.Controls.Add(Me.Label381)
        Me.tabCFront.Controls.Add(Me.Label382)
        Me.tabCFront.Controls.Add(Me.Label384)
        Me.tabCFront.Controls.Add(Me.cbCSpecial)
        Me.tabCFront.Controls.Add(Me.cbCFrocking)
        Me.tabCFront.Controls.Add(Me.Label385)
        Me.tabCFront.Controls.Add(Me.Label386)
        Me.tabCFront.Controls.Add(Me.Label387)
        Me.tabCFront.Controls.Add(Me.cbCDetInd)
        Me.tabCFront.Controls.Add(Me.Label388)
        Me.tabCFront.Controls.Add(Me.Label389)
        Me.tabCFront.Controls.Add(Me.Label390)
        Me.tabCFront.Controls.Add(Me.lblCPeriodic)
        Me.tabCFront.Controls.Add(Me.cbCPeriodic)
        Me.tabCFront.Controls.Add(Me.lblCRptType)
        Me.tabCFront.Controls.Add(Me.dteCDateReported)
        Me.tabCFront.Controls.Add(Me.lblCDateReported)
        Me.tabCFront.Controls.Add(Me.coCPromotionStatus)
        Me.tabCFront.Controls.Add(Me.lblCPromotionStatus)
        Me.tabCFront.Controls.Add(Me.lblCType2)
        Me.tabCFront.Controls.Add(Me.lblCShipStation)
        Me.tabCFront.Controls.Add(Me.lblCUIC)
        Me.tabCFront.Controls.Add(Me.cbCATADSW)
        Me.tabCFront.Controls.Add(Me.cbCInactive)
        Me.tabCFront.Controls.Add(Me.cbCTAR)
        Me.tabCFront.Controls.Add(Me.cbCActive)
        Me.tabCFront.Controls.Add(Me.lblCType1)
        Me.tabCFront.Controls.Add(Me.tbCSSN1)
        Me.tabCFront.Controls.Add(Me.lblCSSN1)
        Me.tabCFront.Controls.Add(Me.lblCDesig1)
        Me.tabCFront.Controls.Add(Me.lblCRate1)
        Me.tabCFront.Controls.Add(Me.lblCName1)
        Me.tabCFront.Controls.Add(Me.Label403)
        Me.tabCFront.Controls.Add(Me.lblCRpt1)
        Me.tabCFront.Controls.Add(Me.ShapeContainer1)
        Me.tabCFront.Location = New System.Drawing.Point(4, 22)
        Me.tabCFront.Name = "tabCFront"
        Me.tabCFront.Size = New System.Drawing.Size(999, 496)
        Me.tabCFront.TabIndex = 0
        Me.tabCFront.Text = "Front Page"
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
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(715, 1401)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(247, 127)
        Me.Label174.TabIndex = 244
        Me.Label174.Text = "- Loyal to mission, seniors, peers and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  subordinates; moral courage to raise issues" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  and strength to fully support the outcome." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Exemplary mentor, creates environment with" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  outstanding professional growth" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  opportunities for each Sailor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Proactively identifies and solves command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  challenges before they impact Sailor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  readiness."
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(413, 1401)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(247, 127)
        Me.Label169.TabIndex = 239
        Me.Label169.Text = "- Loyal to mission, seniors, peers and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  subordinates; moral courage to raise issues" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  and support the outcome." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Effective mentor, actions adequately" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  encourage/support subordinates’" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  personal/professional growth." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Routinely solves command challenges before" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  they significantly impact Sailor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  readiness."
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(135, 1401)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(247, 113)
        Me.Label164.TabIndex = 234
        Me.Label164.Text = "- Does not consistently demonstrate loyalty" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  to mission, seniors, peers or subordinates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Not concerned about Sailor success." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Allows command challenges to impact" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Sailor readiness."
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
        'cbCOpsCdr
        '
        Me.cbCOpsCdr.AutoSize = True
        Me.cbCOpsCdr.Location = New System.Drawing.Point(504, 262)
        Me.cbCOpsCdr.Name = "cbCOpsCdr"
        Me.cbCOpsCdr.Size = New System.Drawing.Size(15, 14)
        Me.cbCOpsCdr.TabIndex = 226
        Me.cbCOpsCdr.UseVisualStyleBackColor = True
        '
        'coCDateCounseled
        '
        Me.coCDateCounseled.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coCDateCounseled.FormattingEnabled = True
        Me.coCDateCounseled.Location = New System.Drawing.Point(314, 602)
        Me.coCDateCounseled.MaxLength = 8
        Me.coCDateCounseled.Name = "coCDateCounseled"
        Me.coCDateCounseled.Size = New System.Drawing.Size(116, 26)
        Me.coCDateCounseled.TabIndex = 33
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 1728)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(407, 14)
        Me.Label2.TabIndex = 225
        Me.Label2.Text = "NAVPERS 1616/27 (08-10) FOR OFFICIAL USE ONLY - PRIVACY ACT SENSITIVE"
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
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(715, 973)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(263, 155)
        Me.Label212.TabIndex = 193
        Me.Label212.Text = "- Navy Expert, complete understanding of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  purpose, organization, and structure." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Detailed, current knowledge and strong" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  advocate for all Navy programs and policies." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Recognized expert, sought after to solve" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  difficult problems, executes innovative ideas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Exceptionally skilled; complete accuracy and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  precision in all technical actions, duties and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  procedures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Tactical knowledge and skill in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  command mission and function."
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(413, 973)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(236, 169)
        Me.Label222.TabIndex = 183
        Me.Label222.Text = "- Has thorough knowledge of Navy" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  organization and structure." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Has thorough knowledge of Navy programs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  and policies." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Has detailed rating knowledge; resolves" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  technical issues within rating." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Competently performs both routine and new" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  tasks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Tactical knowledge and skill in specialty" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  equal to others of same rank and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  experience."
        '
        'cbCEO2
        '
        Me.cbCEO2.AutoSize = True
        Me.cbCEO2.Location = New System.Drawing.Point(394, 1703)
        Me.cbCEO2.Name = "cbCEO2"
        Me.cbCEO2.Size = New System.Drawing.Size(15, 14)
        Me.cbCEO2.TabIndex = 143
        Me.cbCEO2.UseVisualStyleBackColor = True
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(4, 1559)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(149, 113)
        Me.Label234.TabIndex = 147
        Me.Label234.Text = "37." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHARACTER:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Integrity, adherence to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Navy Core Values." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Recognition of Diversity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Contributes to growth," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "human worth and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "community."
        '
        'cbCEO5
        '
        Me.cbCEO5.AutoSize = True
        Me.cbCEO5.Location = New System.Drawing.Point(941, 1703)
        Me.cbCEO5.Name = "cbCEO5"
        Me.cbCEO5.Size = New System.Drawing.Size(15, 14)
        Me.cbCEO5.TabIndex = 145
        Me.cbCEO5.UseVisualStyleBackColor = True
        '
        'cbCEO4
        '
        Me.cbCEO4.AutoSize = True
        Me.cbCEO4.Location = New System.Drawing.Point(696, 1703)
        Me.cbCEO4.Name = "cbCEO4"
        Me.cbCEO4.Size = New System.Drawing.Size(15, 14)
        Me.cbCEO4.TabIndex = 146
        Me.cbCEO4.UseVisualStyleBackColor = True
        '
        'cbCEO3
        '
        Me.cbCEO3.AutoSize = True
        Me.cbCEO3.Location = New System.Drawing.Point(631, 1703)
        Me.cbCEO3.Name = "cbCEO3"
        Me.cbCEO3.Size = New System.Drawing.Size(15, 14)
        Me.cbCEO3.TabIndex = 170
        Me.cbCEO3.UseVisualStyleBackColor = True
        '
        'cbCEO1
        '
        Me.cbCEO1.AutoSize = True
        Me.cbCEO1.Location = New System.Drawing.Point(338, 1703)
        Me.cbCEO1.Name = "cbCEO1"
        Me.cbCEO1.Size = New System.Drawing.Size(15, 14)
        Me.cbCEO1.TabIndex = 169
        Me.cbCEO1.UseVisualStyleBackColor = True
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(135, 1559)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(241, 99)
        Me.Label238.TabIndex = 151
        Me.Label238.Text = "- Demonstrates exclusionary behavior, fails" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  to value differences from cultural" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  diversity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Lacks personal integrity and does not take" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  responsibility for actions or decisions." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Fails to live up to Navy Core Values:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Honor, Courage and Commitment."
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(77, 1702)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(33, 15)
        Me.Label239.TabIndex = 168
        Me.Label239.Text = "NOB"
        '
        'cbCEONOB
        '
        Me.cbCEONOB.AutoSize = True
        Me.cbCEONOB.Location = New System.Drawing.Point(116, 1703)
        Me.cbCEONOB.Name = "cbCEONOB"
        Me.cbCEONOB.Size = New System.Drawing.Size(15, 14)
        Me.cbCEONOB.TabIndex = 144
        Me.cbCEONOB.UseVisualStyleBackColor = True
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(357, 1559)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(9, 85)
        Me.Label243.TabIndex = 154
        Me.Label243.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"

    End Sub

End Class
