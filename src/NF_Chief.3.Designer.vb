Partial Class NF_Chief
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(413, 152)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(263, 99)
        Me.Label68.TabIndex = 264
        Me.Label68.Text = "- Facilitates information exchange, idea sharing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  and diversity of opinion." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Uses Chief’s Mess as an open forum to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  discuss, plan, and act on command issues." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Effectively communicates and listens to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  subordinates, peers, and seniors."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(135, 152)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(230, 99)
        Me.Label31.TabIndex = 254
        Me.Label31.Text = "- Stifles information exchange, idea" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  sharing and diversity of opinion." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Does not take advantage of the Chief’s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Mess to discuss, plan, or act on command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  issues." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Poor communicator; actions negatively" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  impact mission goals and readiness."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(4, 152)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(117, 99)
        Me.Label21.TabIndex = 249
        Me.Label21.Text = "38." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ACTIVE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "COMMUNICATION:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Communication," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "questioning attitude," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "energized information" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "flow."
        '
        'cbCMIL5
        '
        Me.cbCMIL5.AutoSize = True
        Me.cbCMIL5.Location = New System.Drawing.Point(941, 551)
        Me.cbCMIL5.Name = "cbCMIL5"
        Me.cbCMIL5.Size = New System.Drawing.Size(15, 14)
        Me.cbCMIL5.TabIndex = 10
        Me.cbCMIL5.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(715, 393)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(247, 99)
        Me.Label26.TabIndex = 243
        Me.Label26.Text = "- Thorough understanding of naval customs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  and traditions." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Proactively integrates naval traditions," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  customs, and practices into decision making" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  processes, training and daily leadership." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Consistently uses naval history to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  demonstrate who we are as a service."
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(413, 393)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(236, 99)
        Me.Label36.TabIndex = 233
        Me.Label36.Text = "- Good understanding of naval customs and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  traditions." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Integrates naval traditions, customs, and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  practices into decision making processes," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  training and daily leadership." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Occasionally uses naval history to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  demonstrate who we are as a service."
        '
        'cbCMIL2
        '
        Me.cbCMIL2.AutoSize = True
        Me.cbCMIL2.Location = New System.Drawing.Point(394, 551)
        Me.cbCMIL2.Name = "cbCMIL2"
        Me.cbCMIL2.Size = New System.Drawing.Size(15, 14)
        Me.cbCMIL2.TabIndex = 7
        Me.cbCMIL2.UseVisualStyleBackColor = True
        '
        'cbCMIL4
        '
        Me.cbCMIL4.AutoSize = True
        Me.cbCMIL4.Location = New System.Drawing.Point(696, 551)
        Me.cbCMIL4.Name = "cbCMIL4"
        Me.cbCMIL4.Size = New System.Drawing.Size(15, 14)
        Me.cbCMIL4.TabIndex = 9
        Me.cbCMIL4.UseVisualStyleBackColor = True
        '
        'cbCMIL3
        '
        Me.cbCMIL3.AutoSize = True
        Me.cbCMIL3.Location = New System.Drawing.Point(631, 551)
        Me.cbCMIL3.Name = "cbCMIL3"
        Me.cbCMIL3.Size = New System.Drawing.Size(15, 14)
        Me.cbCMIL3.TabIndex = 8
        Me.cbCMIL3.UseVisualStyleBackColor = True
        '
        'cbCMIL1
        '
        Me.cbCMIL1.AutoSize = True
        Me.cbCMIL1.Location = New System.Drawing.Point(338, 551)
        Me.cbCMIL1.Name = "cbCMIL1"
        Me.cbCMIL1.Size = New System.Drawing.Size(15, 14)
        Me.cbCMIL1.TabIndex = 6
        Me.cbCMIL1.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(77, 550)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(33, 15)
        Me.Label48.TabIndex = 219
        Me.Label48.Text = "NOB"
        '
        'cbCMILNOB
        '
        Me.cbCMILNOB.AutoSize = True
        Me.cbCMILNOB.Location = New System.Drawing.Point(116, 551)
        Me.cbCMILNOB.Name = "cbCMILNOB"
        Me.cbCMILNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbCMILNOB.TabIndex = 5
        Me.cbCMILNOB.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(650, 152)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(9, 85)
        Me.Label51.TabIndex = 216
        Me.Label51.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(357, 152)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(9, 85)
        Me.Label54.TabIndex = 213
        Me.Label54.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(135, 393)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(230, 85)
        Me.Label57.TabIndex = 210
        Me.Label57.Text = "- Lacks knowledge and understanding of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  naval customs and traditions." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Ignores naval traditions, customs, and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  practices when considering decisions, in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  training, or in daily leadership." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- No grasp of naval history."
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(4, 393)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(139, 85)
        Me.Label61.TabIndex = 206
        Me.Label61.Text = "39." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SENSE OF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HERITAGE:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Know and teach" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "customs and traditions," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "understand naval history."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(740, 123)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 16)
        Me.Label3.TabIndex = 89
        Me.Label3.Text = "Greatly Exceeds Standards"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(802, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 16)
        Me.Label4.TabIndex = 88
        Me.Label4.Text = "5.0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(650, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "Standards"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(658, 115)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 16)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "Above"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(665, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 16)
        Me.Label7.TabIndex = 85
        Me.Label7.Text = "4.0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(469, 123)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 16)
        Me.Label8.TabIndex = 84
        Me.Label8.Text = "Meets Standards"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(501, 105)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 16)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = "3.0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(357, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 16)
        Me.Label10.TabIndex = 82
        Me.Label10.Text = "gressing"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(368, 115)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 16)
        Me.Label11.TabIndex = 81
        Me.Label11.Text = "Pro-"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(369, 99)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 16)
        Me.Label12.TabIndex = 80
        Me.Label12.Text = "2.0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(170, 123)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 16)
        Me.Label13.TabIndex = 79
        Me.Label13.Text = "Below Standards"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(202, 105)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 16)
        Me.Label14.TabIndex = 78
        Me.Label14.Text = "1.0*"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(29, 123)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(57, 16)
        Me.Label15.TabIndex = 77
        Me.Label15.Text = "TRAITS"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 105)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(108, 16)
        Me.Label16.TabIndex = 76
        Me.Label16.Text = "PERFORMANCE"
        '
        'tbCRate2
        '
        Me.tbCRate2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCRate2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCRate2.Location = New System.Drawing.Point(438, 68)
        Me.tbCRate2.MaxLength = 5
        Me.tbCRate2.Name = "tbCRate2"
        Me.tbCRate2.Size = New System.Drawing.Size(107, 19)
        Me.tbCRate2.TabIndex = 2
        '
        'tbCDesig2
        '
        Me.tbCDesig2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCDesig2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCDesig2.Location = New System.Drawing.Point(597, 68)
        Me.tbCDesig2.MaxLength = 12
        Me.tbCDesig2.Name = "tbCDesig2"
        Me.tbCDesig2.Size = New System.Drawing.Size(122, 19)
        Me.tbCDesig2.TabIndex = 3
        '
        'tbCName2
        '
        Me.tbCName2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCName2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCName2.Location = New System.Drawing.Point(15, 68)
        Me.tbCName2.MaxLength = 27
        Me.tbCName2.Name = "tbCName2"
        Me.tbCName2.Size = New System.Drawing.Size(389, 19)
        Me.tbCName2.TabIndex = 1
        '
        'tbCSSN2
        '
        Me.tbCSSN2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCSSN2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCSSN2.Location = New System.Drawing.Point(790, 68)
        Me.tbCSSN2.Mask = "000-00-0000"
        Me.tbCSSN2.Name = "tbCSSN2"
        Me.tbCSSN2.Size = New System.Drawing.Size(124, 19)
        Me.tbCSSN2.TabIndex = 4
        Me.tbCSSN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.Location = New System.Drawing.Point(786, 45)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(49, 16)
        Me.Label383.TabIndex = 24
        Me.Label383.Text = "4. SSN"
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label405.Location = New System.Drawing.Point(591, 44)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(55, 16)
        Me.Label405.TabIndex = 23
        Me.Label405.Text = "3. Desig"
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label406.Location = New System.Drawing.Point(432, 44)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(86, 16)
        Me.Label406.TabIndex = 21
        Me.Label406.Text = "2. Grade/Rate"
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label407.Location = New System.Drawing.Point(9, 44)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(188, 16)
        Me.Label407.TabIndex = 20
        Me.Label407.Text = "1. Name (Last, First MI Suffix)"
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label408.Location = New System.Drawing.Point(848, 14)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(114, 15)
        Me.Label408.TabIndex = 18
        Me.Label408.Text = "RCS BUPERS 1610-1"
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.Location = New System.Drawing.Point(2, 7)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(456, 22)
        Me.Label409.TabIndex = 17
        Me.Label409.Text = "Evaluation Report && Counseling Record (E7-E9) (cont'd)"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape79, Me.LineShape78, Me.LineShape77, Me.LineShape76, Me.LineShape75, Me.LineShape74, Me.LineShape73, Me.LineShape72, Me.LineShape71, Me.LineShape70, Me.LineShape69, Me.LineShape68, Me.LineShape67, Me.LineShape66, Me.LineShape65, Me.LineShape64, Me.LineShape63, Me.LineShape62, Me.LineShape61, Me.LineShape60, Me.LineShape59, Me.LineShape58, Me.LineShape57, Me.LineShape56, Me.LineShape53, Me.LineShape51, Me.LineShape50, Me.LineShape49, Me.LineShape48, Me.LineShape47, Me.LineShape46, Me.LineShape45, Me.LineShape44, Me.LineShape43})
        Me.ShapeContainer2.Size = New System.Drawing.Size(997, 1571)
        Me.ShapeContainer2.TabIndex = 27
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape79
        '
        Me.LineShape79.Name = "LineShape79"
        Me.LineShape79.X1 = 958
        Me.LineShape79.X2 = 958
        Me.LineShape79.Y1 = 35
        Me.LineShape79.Y2 = 1550
        '
        'LineShape78
        '
        Me.LineShape78.Name = "LineShape78"
        Me.LineShape78.X1 = 108
        Me.LineShape78.X2 = 204
        Me.LineShape78.Y1 = 1343
        Me.LineShape78.Y2 = 1299
        '
        'LineShape77
        '
        Me.LineShape77.Name = "LineShape77"
        Me.LineShape77.X1 = 108
        Me.LineShape77.X2 = 204
        Me.LineShape77.Y1 = 1299
        Me.LineShape77.Y2 = 1343
        '
        'LineShape76
        '
        Me.LineShape76.Name = "LineShape76"
        Me.LineShape76.X1 = 230
        Me.LineShape76.X2 = 230
        Me.LineShape76.Y1 = 1427
        Me.LineShape76.Y2 = 1457
        '
        'LineShape75
        '
        Me.LineShape75.Name = "LineShape75"
        Me.LineShape75.X1 = 0
        Me.LineShape75.X2 = 492
        Me.LineShape75.Y1 = 1425
        Me.LineShape75.Y2 = 1425
        '
        'LineShape74
        '
        Me.LineShape74.Name = "LineShape74"
        Me.LineShape74.X1 = 0
        Me.LineShape74.X2 = 958
        Me.LineShape74.Y1 = 1550
        Me.LineShape74.Y2 = 1550
        '
        'LineShape73
        '
        Me.LineShape73.Name = "LineShape73"
        Me.LineShape73.X1 = 0
        Me.LineShape73.X2 = 958
        Me.LineShape73.Y1 = 1457
        Me.LineShape73.Y2 = 1457
        '
        'LineShape72
        '
        Me.LineShape72.Name = "LineShape72"
        Me.LineShape72.X1 = 492
        Me.LineShape72.X2 = 492
        Me.LineShape72.Y1 = 1343
        Me.LineShape72.Y2 = 1457
        '
        'LineShape71
        '
        Me.LineShape71.Name = "LineShape71"
        Me.LineShape71.X1 = 714
        Me.LineShape71.X2 = 714
        Me.LineShape71.Y1 = 96
        Me.LineShape71.Y2 = 568
        '
        'LineShape70
        '
        Me.LineShape70.Name = "LineShape70"
        Me.LineShape70.X1 = 649
        Me.LineShape70.X2 = 649
        Me.LineShape70.Y1 = 96
        Me.LineShape70.Y2 = 568
        '
        'LineShape69
        '
        Me.LineShape69.Name = "LineShape69"
        Me.LineShape69.X1 = 412
        Me.LineShape69.X2 = 412
        Me.LineShape69.Y1 = 96
        Me.LineShape69.Y2 = 568
        '
        'LineShape68
        '
        Me.LineShape68.Name = "LineShape68"
        Me.LineShape68.X1 = 356
        Me.LineShape68.X2 = 356
        Me.LineShape68.Y1 = 96
        Me.LineShape68.Y2 = 568
        '
        'LineShape67
        '
        Me.LineShape67.Name = "LineShape67"
        Me.LineShape67.X1 = 134
        Me.LineShape67.X2 = 134
        Me.LineShape67.Y1 = 96
        Me.LineShape67.Y2 = 568
        '
        'LineShape66
        '
        Me.LineShape66.Name = "LineShape66"
        Me.LineShape66.X1 = 492
        Me.LineShape66.X2 = 492
        Me.LineShape66.Y1 = 1212
        Me.LineShape66.Y2 = 1343
        '
        'LineShape65
        '
        Me.LineShape65.Name = "LineShape65"
        Me.LineShape65.X1 = 588
        Me.LineShape65.X2 = 588
        Me.LineShape65.Y1 = 1212
        Me.LineShape65.Y2 = 1343
        '
        'LineShape64
        '
        Me.LineShape64.Name = "LineShape64"
        Me.LineShape64.X1 = 396
        Me.LineShape64.X2 = 396
        Me.LineShape64.Y1 = 1212
        Me.LineShape64.Y2 = 1343
        '
        'LineShape63
        '
        Me.LineShape63.Name = "LineShape63"
        Me.LineShape63.X1 = 300
        Me.LineShape63.X2 = 300
        Me.LineShape63.Y1 = 1212
        Me.LineShape63.Y2 = 1343
        '
        'LineShape62
        '
        Me.LineShape62.Name = "LineShape62"
        Me.LineShape62.X1 = 204
        Me.LineShape62.X2 = 204
        Me.LineShape62.Y1 = 1212
        Me.LineShape62.Y2 = 1343
        '
        'LineShape61
        '
        Me.LineShape61.Name = "LineShape61"
        Me.LineShape61.X1 = 108
        Me.LineShape61.X2 = 108
        Me.LineShape61.Y1 = 1212
        Me.LineShape61.Y2 = 1343
        '
        'LineShape60
        '
        Me.LineShape60.Name = "LineShape60"
        Me.LineShape60.X1 = 684
        Me.LineShape60.X2 = 684
        Me.LineShape60.Y1 = 1212
        Me.LineShape60.Y2 = 1343
        '
        'LineShape59
        '
        Me.LineShape59.Name = "LineShape59"
        Me.LineShape59.X1 = 0
        Me.LineShape59.X2 = 958
        Me.LineShape59.Y1 = 1343
        Me.LineShape59.Y2 = 1343
        '
        'LineShape58
        '
        Me.LineShape58.Name = "LineShape58"
        Me.LineShape58.X1 = 0
        Me.LineShape58.X2 = 684
        Me.LineShape58.Y1 = 1299
        Me.LineShape58.Y2 = 1299
        '
        'LineShape57
        '
        Me.LineShape57.Name = "LineShape57"
        Me.LineShape57.X1 = 0
        Me.LineShape57.X2 = 684
        Me.LineShape57.Y1 = 1256
        Me.LineShape57.Y2 = 1256
        '
        'LineShape56
        '
        Me.LineShape56.Name = "LineShape56"
        Me.LineShape56.X1 = 0
        Me.LineShape56.X2 = 958
        Me.LineShape56.Y1 = 1212
        Me.LineShape56.Y2 = 1212
        '
        'LineShape53
        '
        Me.LineShape53.Name = "LineShape53"
        Me.LineShape53.X1 = 760
        Me.LineShape53.X2 = 760
        Me.LineShape53.Y1 = 568
        Me.LineShape53.Y2 = 652
        '
        'LineShape51
        '
        Me.LineShape51.Name = "LineShape51"
        Me.LineShape51.X1 = 0
        Me.LineShape51.X2 = 958
        Me.LineShape51.Y1 = 652
        Me.LineShape51.Y2 = 652
        '
        'LineShape50
        '
        Me.LineShape50.Name = "LineShape50"
        Me.LineShape50.X1 = 0
        Me.LineShape50.X2 = 958
        Me.LineShape50.Y1 = 568
        Me.LineShape50.Y2 = 568
        '
        'LineShape49
        '
        Me.LineShape49.Name = "LineShape49"
        Me.LineShape49.X1 = 0
        Me.LineShape49.X2 = 958
        Me.LineShape49.Y1 = 390
        Me.LineShape49.Y2 = 390
        '
        'LineShape48
        '
        Me.LineShape48.Name = "LineShape48"
        Me.LineShape48.X1 = 0
        Me.LineShape48.X2 = 958
        Me.LineShape48.Y1 = 149
        Me.LineShape48.Y2 = 149
        '
        'LineShape47
        '
        Me.LineShape47.Name = "LineShape47"
        Me.LineShape47.X1 = 767
        Me.LineShape47.X2 = 767
        Me.LineShape47.Y1 = 35
        Me.LineShape47.Y2 = 95
        '
        'LineShape46
        '
        Me.LineShape46.Name = "LineShape46"
        Me.LineShape46.X1 = 575
        Me.LineShape46.X2 = 575
        Me.LineShape46.Y1 = 35
        Me.LineShape46.Y2 = 95
        '
        'LineShape45
        '
        Me.LineShape45.Name = "LineShape45"
        Me.LineShape45.X1 = 415
        Me.LineShape45.X2 = 415
        Me.LineShape45.Y1 = 35
        Me.LineShape45.Y2 = 95
        '
        'LineShape44
        '
        Me.LineShape44.Name = "LineShape44"
        Me.LineShape44.X1 = 0
        Me.LineShape44.X2 = 958
        Me.LineShape44.Y1 = 96
        Me.LineShape44.Y2 = 96
        '
        'LineShape43
        '
        Me.LineShape43.Name = "LineShape43"
        Me.LineShape43.X1 = 0
        Me.LineShape43.X2 = 958
        Me.LineShape43.Y1 = 35
        Me.LineShape43.Y2 = 35
        '
        'tabCFront
        '
        Me.tabCFront.AutoScroll = True
        Me.tabCFront.BackColor = System.Drawing.Color.White
        Me.tabCFront.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tabCFront.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabCFront.Controls.Add(Me.lblBlock29)
        Me.tabCFront.Controls.Add(Me.lblBlock28)
        Me.tabCFront.Controls.Add(Me.Label174)
        Me.tabCFront.Controls.Add(Me.Label169)
        Me.tabCFront.Controls.Add(Me.Label164)
        Me.tabCFront.Controls.Add(Me.Label156)
        Me.tabCFront.Controls.Add(Me.cbCOpsCdr)
        Me.tabCFront.Controls.Add(Me.coCDateCounseled)
        Me.tabCFront.Controls.Add(Me.Label2)
        Me.tabCFront.Controls.Add(Me.Label1)
        Me.tabCFront.Controls.Add(Me.Label212)
        Me.tabCFront.Controls.Add(Me.Label222)
        Me.tabCFront.Controls.Add(Me.cbCEO2)
        Me.tabCFront.Controls.Add(Me.Label234)
        Me.tabCFront.Controls.Add(Me.cbCEO5)
        Me.tabCFront.Controls.Add(Me.cbCEO4)
        Me.tabCFront.Controls.Add(Me.cbCEO3)
        Me.tabCFront.Controls.Add(Me.cbCEO1)
        Me.tabCFront.Controls.Add(Me.Label238)
        Me.tabCFront.Controls.Add(Me.Label239)
        Me.tabCFront.Controls.Add(Me.cbCEONOB)
        Me.tabCFront.Controls.Add(Me.Label243)
        Me.tabCFront.Controls.Add(Me.Label248)
        Me.tabCFront.Controls.Add(Me.Label249)
        Me.tabCFront.Controls.Add(Me.Label254)
        Me.tabCFront.Controls.Add(Me.cbCMis2)
        Me.tabCFront.Controls.Add(Me.Label256)
        Me.tabCFront.Controls.Add(Me.cbCMis5)
        Me.tabCFront.Controls.Add(Me.Label257)
        Me.tabCFront.Controls.Add(Me.cbCMis4)
        Me.tabCFront.Controls.Add(Me.cbCMis3)
        Me.tabCFront.Controls.Add(Me.cbCMis1)
        Me.tabCFront.Controls.Add(Me.Label261)
        Me.tabCFront.Controls.Add(Me.Label262)
        Me.tabCFront.Controls.Add(Me.cbCMisNOB)
        Me.tabCFront.Controls.Add(Me.Label270)
        Me.tabCFront.Controls.Add(Me.Label271)
        Me.tabCFront.Controls.Add(Me.Label276)
        Me.tabCFront.Controls.Add(Me.cbCProf2)
        Me.tabCFront.Controls.Add(Me.cbCProf5)
        Me.tabCFront.Controls.Add(Me.cbCProf4)
        Me.tabCFront.Controls.Add(Me.cbCProf3)
        Me.tabCFront.Controls.Add(Me.cbCProf1)
        Me.tabCFront.Controls.Add(Me.Label278)
        Me.tabCFront.Controls.Add(Me.cbCProfNOB)
        Me.tabCFront.Controls.Add(Me.Label281)
        Me.tabCFront.Controls.Add(Me.Label284)
        Me.tabCFront.Controls.Add(Me.Label287)
        Me.tabCFront.Controls.Add(Me.Label291)
        Me.tabCFront.Controls.Add(Me.cbCTac2)
        Me.tabCFront.Controls.Add(Me.cbCLead2)
        Me.tabCFront.Controls.Add(Me.cbCTac5)
        Me.tabCFront.Controls.Add(Me.cbCTac4)
        Me.tabCFront.Controls.Add(Me.cbCTac3)
        Me.tabCFront.Controls.Add(Me.cbCTac1)
        Me.tabCFront.Controls.Add(Me.Label292)
        Me.tabCFront.Controls.Add(Me.cbCTacNOB)
        Me.tabCFront.Controls.Add(Me.Label299)
        Me.tabCFront.Controls.Add(Me.Label306)
        Me.tabCFront.Controls.Add(Me.Label313)
        Me.tabCFront.Controls.Add(Me.cbCLead5)
        Me.tabCFront.Controls.Add(Me.cbCLead4)
        Me.tabCFront.Controls.Add(Me.cbCLead3)
        Me.tabCFront.Controls.Add(Me.cbCLead1)
        Me.tabCFront.Controls.Add(Me.Label314)
        Me.tabCFront.Controls.Add(Me.cbCLeadNOB)
        Me.tabCFront.Controls.Add(Me.Label320)
        Me.tabCFront.Controls.Add(Me.Label323)
    End Sub

End Class
