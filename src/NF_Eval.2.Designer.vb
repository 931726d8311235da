Partial Class NF_Eval
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label76
        '
        Me.Label76.TabIndex = 276
        Me.Label76.Text = "  improvements and efficiencies."
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(381, -715)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(77, 15)
        Me.Label77.TabIndex = 275
        Me.Label77.Text = "  subordinates."
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(381, -729)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(233, 15)
        Me.Label78.TabIndex = 274
        Me.Label78.Text = "- Effectively stimulates growth/development in"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(413, 408)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(67, 15)
        Me.Label44.TabIndex = 273
        Me.Label44.Text = "  equipment."
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(413, 380)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(150, 15)
        Me.Label45.TabIndex = 272
        Me.Label45.Text = "- Clear, timely communicator."
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(413, 394)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(168, 15)
        Me.Label46.TabIndex = 271
        Me.Label46.Text = "- Ensures safety of personnel and"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(413, 366)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(190, 15)
        Me.Label62.TabIndex = 270
        Me.Label62.Text = "- Performs well in stressful situations."
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(413, 352)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(144, 15)
        Me.Label63.TabIndex = 269
        Me.Label63.Text = "  support command mission."
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(413, 337)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(201, 15)
        Me.Label64.TabIndex = 268
        Me.Label64.Text = "- Sets/achieves useful, realistic goals that"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(413, 309)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(235, 15)
        Me.Label65.TabIndex = 267
        Me.Label65.Text = "- Organizes successfully, implementing process"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(413, 323)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(161, 15)
        Me.Label66.TabIndex = 266
        Me.Label66.Text = "  improvements and efficiencies."
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(413, 295)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(77, 15)
        Me.Label67.TabIndex = 265
        Me.Label67.Text = "  subordinates."
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(413, 281)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(233, 15)
        Me.Label68.TabIndex = 264
        Me.Label68.Text = "- Effectively stimulates growth/development in"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(135, 408)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(195, 15)
        Me.Label37.TabIndex = 263
        Me.Label37.Text = "- Tolerates hazards or unsafe practices."
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(135, 380)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(44, 15)
        Me.Label38.TabIndex = 262
        Me.Label38.Text = "  stress."
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(135, 394)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(140, 15)
        Me.Label39.TabIndex = 261
        Me.Label39.Text = "- Inadequate communicator."
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(135, 366)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(192, 15)
        Me.Label40.TabIndex = 260
        Me.Label40.Text = "- Lacks ability to cope with or tolerate"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(135, 352)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(167, 15)
        Me.Label41.TabIndex = 259
        Me.Label41.Text = "  to command mission and vision."
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(135, 337)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(194, 15)
        Me.Label27.TabIndex = 258
        Me.Label27.Text = "- Does not set or achieve goals relevant"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(135, 309)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(180, 15)
        Me.Label28.TabIndex = 257
        Me.Label28.Text = "- Fails to organize, creates problems"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(135, 323)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(94, 15)
        Me.Label29.TabIndex = 256
        Me.Label29.Text = "  for subordinates."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(135, 295)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(90, 15)
        Me.Label30.TabIndex = 255
        Me.Label30.Text = "  of subordinates."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(135, 281)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(208, 15)
        Me.Label31.TabIndex = 254
        Me.Label31.Text = "- Neglects growth/development or welfare"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(4, 340)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 15)
        Me.Label17.TabIndex = 253
        Me.Label17.Text = "to accomplish goals."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(4, 325)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 15)
        Me.Label18.TabIndex = 252
        Me.Label18.Text = "and developing others"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(4, 310)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(116, 15)
        Me.Label19.TabIndex = 251
        Me.Label19.Text = "Organizing, motivating"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(4, 295)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(83, 15)
        Me.Label20.TabIndex = 250
        Me.Label20.Text = "LEADERSHIP:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(4, 281)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(22, 15)
        Me.Label21.TabIndex = 249
        Me.Label21.Text = "39."
        '
        'cbETeam5
        '
        Me.cbETeam5.AutoSize = True
        Me.cbETeam5.Location = New System.Drawing.Point(941, 251)
        Me.cbETeam5.Name = "cbETeam5"
        Me.cbETeam5.Size = New System.Drawing.Size(15, 14)
        Me.cbETeam5.TabIndex = 10
        Me.cbETeam5.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(715, 211)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 15)
        Me.Label22.TabIndex = 247
        Me.Label22.Text = "  direction."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(715, 183)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(205, 15)
        Me.Label23.TabIndex = 246
        Me.Label23.Text = "- Focuses goals and techniques for teams."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(715, 197)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(202, 15)
        Me.Label24.TabIndex = 245
        Me.Label24.Text = "- The best at accepting and offering team"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(715, 169)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(57, 15)
        Me.Label25.TabIndex = 244
        Me.Label25.Text = "  progress."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(715, 155)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(201, 15)
        Me.Label26.TabIndex = 243
        Me.Label26.Text = "- Team builder, inspires cooperation and"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(413, 211)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(179, 15)
        Me.Label32.TabIndex = 237
        Me.Label32.Text = "- Accepts and offers team direction."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(413, 183)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(176, 15)
        Me.Label33.TabIndex = 236
        Me.Label33.Text = "- Understands goals, employs good"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(413, 197)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(118, 15)
        Me.Label34.TabIndex = 235
        Me.Label34.Text = "  teamwork techniques."
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(413, 169)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(120, 15)
        Me.Label35.TabIndex = 234
        Me.Label35.Text = "  commitments to team."
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(413, 155)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(169, 15)
        Me.Label36.TabIndex = 233
        Me.Label36.Text = "- Reinforces others' efforts, meets"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(135, 211)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(152, 15)
        Me.Label42.TabIndex = 227
        Me.Label42.Text = "- Does not take direction well."
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(135, 183)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(172, 15)
        Me.Label43.TabIndex = 226
        Me.Label43.Text = "- Fails to understand team goals or"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(4, 215)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(42, 15)
        Me.Label47.TabIndex = 222
        Me.Label47.Text = "results."
        '
        'cbETeam2
        '
        Me.cbETeam2.AutoSize = True
        Me.cbETeam2.Location = New System.Drawing.Point(394, 251)
        Me.cbETeam2.Name = "cbETeam2"
        Me.cbETeam2.Size = New System.Drawing.Size(15, 14)
        Me.cbETeam2.TabIndex = 7
        Me.cbETeam2.UseVisualStyleBackColor = True
        '
        'cbETeam4
        '
        Me.cbETeam4.AutoSize = True
        Me.cbETeam4.Location = New System.Drawing.Point(696, 251)
        Me.cbETeam4.Name = "cbETeam4"
        Me.cbETeam4.Size = New System.Drawing.Size(15, 14)
        Me.cbETeam4.TabIndex = 9
        Me.cbETeam4.UseVisualStyleBackColor = True
        '
        'cbETeam3
        '
        Me.cbETeam3.AutoSize = True
        Me.cbETeam3.Location = New System.Drawing.Point(631, 251)
        Me.cbETeam3.Name = "cbETeam3"
        Me.cbETeam3.Size = New System.Drawing.Size(15, 14)
        Me.cbETeam3.TabIndex = 8
        Me.cbETeam3.UseVisualStyleBackColor = True
        '
        'cbETeam1
        '
        Me.cbETeam1.AutoSize = True
        Me.cbETeam1.Location = New System.Drawing.Point(338, 251)
        Me.cbETeam1.Name = "cbETeam1"
        Me.cbETeam1.Size = New System.Drawing.Size(15, 14)
        Me.cbETeam1.TabIndex = 6
        Me.cbETeam1.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(77, 250)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(33, 15)
        Me.Label48.TabIndex = 219
        Me.Label48.Text = "NOB"
        '
        'cbETeamNOB
        '
        Me.cbETeamNOB.AutoSize = True
        Me.cbETeamNOB.Location = New System.Drawing.Point(116, 251)
        Me.cbETeamNOB.Name = "cbETeamNOB"
        Me.cbETeamNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbETeamNOB.TabIndex = 5
        Me.cbETeamNOB.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(650, 214)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(14, 15)
        Me.Label49.TabIndex = 218
        Me.Label49.Text = "- "
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(650, 184)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(14, 15)
        Me.Label50.TabIndex = 217
        Me.Label50.Text = "- "
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(650, 155)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(14, 15)
        Me.Label51.TabIndex = 216
        Me.Label51.Text = "- "
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(357, 214)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(14, 15)
        Me.Label52.TabIndex = 215
        Me.Label52.Text = "- "
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(357, 184)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(14, 15)
        Me.Label53.TabIndex = 214
        Me.Label53.Text = "- "
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(357, 155)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(14, 15)
        Me.Label54.TabIndex = 213
        Me.Label54.Text = "- "
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(135, 197)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(118, 15)
        Me.Label55.TabIndex = 212
        Me.Label55.Text = "  teamwork techniques."
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(135, 169)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(176, 15)
        Me.Label56.TabIndex = 211
        Me.Label56.Text = "  with others, puts self above team."
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(135, 155)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(180, 15)
        Me.Label57.TabIndex = 210
        Me.Label57.Text = "- Creates conflict, unwilling to work"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(4, 200)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(91, 15)
        Me.Label58.TabIndex = 209
        Me.Label58.Text = "building and team"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(4, 185)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(113, 15)
        Me.Label59.TabIndex = 208
        Me.Label59.Text = "Contributions to team"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(4, 169)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(83, 15)
        Me.Label60.TabIndex = 207
        Me.Label60.Text = "TEAMWORK:"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(4, 155)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(22, 15)
        Me.Label61.TabIndex = 206
        Me.Label61.Text = "38."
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
        'tbERate2
        '
        Me.tbERate2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbERate2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbERate2.Location = New System.Drawing.Point(438, 68)
        Me.tbERate2.MaxLength = 5
        Me.tbERate2.Name = "tbERate2"
        Me.tbERate2.Size = New System.Drawing.Size(107, 19)
        Me.tbERate2.TabIndex = 2
        '
        'tbEDesig2
        '
        Me.tbEDesig2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbEDesig2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEDesig2.Location = New System.Drawing.Point(597, 68)
        Me.tbEDesig2.MaxLength = 12
        Me.tbEDesig2.Name = "tbEDesig2"
        Me.tbEDesig2.Size = New System.Drawing.Size(122, 19)
        Me.tbEDesig2.TabIndex = 3
        '
        'tbEName2
        '
        Me.tbEName2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbEName2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEName2.Location = New System.Drawing.Point(15, 68)
        Me.tbEName2.MaxLength = 27
        Me.tbEName2.Name = "tbEName2"
        Me.tbEName2.Size = New System.Drawing.Size(389, 19)
        Me.tbEName2.TabIndex = 1
        '
        'tbESSN2
        '
        Me.tbESSN2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbESSN2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbESSN2.Location = New System.Drawing.Point(790, 68)
        Me.tbESSN2.Mask = "000-00-0000"
        Me.tbESSN2.Name = "tbESSN2"
        Me.tbESSN2.Size = New System.Drawing.Size(124, 19)
        Me.tbESSN2.TabIndex = 4
        Me.tbESSN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Label406.Size = New System.Drawing.Size(48, 16)
        Me.Label406.TabIndex = 21
        Me.Label406.Text = "2. Rate"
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
        Me.Label409.Size = New System.Drawing.Size(478, 22)
        Me.Label409.TabIndex = 17
        Me.Label409.Text = "Evaluation Report && Counseling Record (E1-E6) (cont'd)"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape79, Me.LineShape78, Me.LineShape77, Me.LineShape76, Me.LineShape75, Me.LineShape74, Me.LineShape73, Me.LineShape72, Me.LineShape71, Me.LineShape70, Me.LineShape69, Me.LineShape68, Me.LineShape67, Me.LineShape66, Me.LineShape65, Me.LineShape64, Me.LineShape63, Me.LineShape62, Me.LineShape61, Me.LineShape60, Me.LineShape59, Me.LineShape58, Me.LineShape57, Me.LineShape56, Me.LineShape55, Me.LineShape54, Me.LineShape53, Me.LineShape52, Me.LineShape51, Me.LineShape50, Me.LineShape49, Me.LineShape48, Me.LineShape47, Me.LineShape46, Me.LineShape45, Me.LineShape44, Me.LineShape43})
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
        Me.LineShape76.X1 = 775
        Me.LineShape76.X2 = 775
        Me.LineShape76.Y1 = 1409
        Me.LineShape76.Y2 = 1439
        '
        'LineShape75
        '
        Me.LineShape75.Name = "LineShape75"
        Me.LineShape75.X1 = 532
        Me.LineShape75.X2 = 775
        Me.LineShape75.Y1 = 1409
        Me.LineShape75.Y2 = 1409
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
        Me.LineShape73.Y1 = 1439
        Me.LineShape73.Y2 = 1439
        '
        'LineShape72
        '
        Me.LineShape72.Name = "LineShape72"
        Me.LineShape72.X1 = 532
        Me.LineShape72.X2 = 532
        Me.LineShape72.Y1 = 1343
        Me.LineShape72.Y2 = 1550
        '
        'LineShape71
        '
        Me.LineShape71.Name = "LineShape71"
        Me.LineShape71.X1 = 714
        Me.LineShape71.X2 = 714
        Me.LineShape71.Y1 = 96
        Me.LineShape71.Y2 = 532
        '
        'LineShape70
        '
        Me.LineShape70.Name = "LineShape70"
        Me.LineShape70.X1 = 649
        Me.LineShape70.X2 = 649
        Me.LineShape70.Y1 = 96
        Me.LineShape70.Y2 = 532
        '
        'LineShape69
        '
        Me.LineShape69.Name = "LineShape69"
        Me.LineShape69.X1 = 412
        Me.LineShape69.X2 = 412
        Me.LineShape69.Y1 = 96
        Me.LineShape69.Y2 = 532
        '
        'LineShape68
        '
        Me.LineShape68.Name = "LineShape68"
        Me.LineShape68.X1 = 356
        Me.LineShape68.X2 = 356
        Me.LineShape68.Y1 = 96
        Me.LineShape68.Y2 = 532
        '
        'LineShape67
        '
        Me.LineShape67.Name = "LineShape67"
        Me.LineShape67.X1 = 134
        Me.LineShape67.X2 = 134
        Me.LineShape67.Y1 = 96
        Me.LineShape67.Y2 = 532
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
        Me.LineShape57.X2 = 958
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
        'LineShape55
        '
        Me.LineShape55.Name = "LineShape55"
        Me.LineShape55.X1 = 0
        Me.LineShape55.X2 = 958
        Me.LineShape55.Y1 = 1124
        Me.LineShape55.Y2 = 1124
        '
        'LineShape54
        '
        Me.LineShape54.Name = "LineShape54"
        Me.LineShape54.X1 = 161
        Me.LineShape54.X2 = 161
        Me.LineShape54.Y1 = 532
        Me.LineShape54.Y2 = 652
        '
        'LineShape53
        '
        Me.LineShape53.Name = "LineShape53"
        Me.LineShape53.X1 = 503
        Me.LineShape53.X2 = 503
        Me.LineShape53.Y1 = 532
        Me.LineShape53.Y2 = 652
        '
        'LineShape52
        '
        Me.LineShape52.Name = "LineShape52"
        Me.LineShape52.X1 = 331
        Me.LineShape52.X2 = 331
        Me.LineShape52.Y1 = 620
        Me.LineShape52.Y2 = 652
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
        Me.LineShape50.Y1 = 532
        Me.LineShape50.Y2 = 532
        '
        'LineShape49
        '
        Me.LineShape49.Name = "LineShape49"
        Me.LineShape49.X1 = 0
        Me.LineShape49.X2 = 958
        Me.LineShape49.Y1 = 271
        Me.LineShape49.Y2 = 271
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
        'tabEFront
        '
        Me.tabEFront.AutoScroll = True
        Me.tabEFront.BackColor = System.Drawing.Color.White
        Me.tabEFront.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tabEFront.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabEFront.Controls.Add(Me.lblBlock29)
        Me.tabEFront.Controls.Add(Me.lblBlock28)
        Me.tabEFront.Controls.Add(Me.coEDateCounseled)
        Me.tabEFront.Controls.Add(Me.Label2)
        Me.tabEFront.Controls.Add(Me.Label1)
        Me.tabEFront.Controls.Add(Me.Label430)
        Me.tabEFront.Controls.Add(Me.Label429)
        Me.tabEFront.Controls.Add(Me.Label428)
        Me.tabEFront.Controls.Add(Me.Label427)
        Me.tabEFront.Controls.Add(Me.Label426)
        Me.tabEFront.Controls.Add(Me.Label425)
        Me.tabEFront.Controls.Add(Me.Label424)
        Me.tabEFront.Controls.Add(Me.Label423)
        Me.tabEFront.Controls.Add(Me.Label422)
        Me.tabEFront.Controls.Add(Me.Label421)
        Me.tabEFront.Controls.Add(Me.Label420)
        Me.tabEFront.Controls.Add(Me.Label419)
        Me.tabEFront.Controls.Add(Me.Label418)
        Me.tabEFront.Controls.Add(Me.Label417)
        Me.tabEFront.Controls.Add(Me.Label416)
        Me.tabEFront.Controls.Add(Me.Label415)
        Me.tabEFront.Controls.Add(Me.Label414)
        Me.tabEFront.Controls.Add(Me.Label413)
        Me.tabEFront.Controls.Add(Me.Label412)
        Me.tabEFront.Controls.Add(Me.Label411)
        Me.tabEFront.Controls.Add(Me.Label203)
        Me.tabEFront.Controls.Add(Me.Label204)
        Me.tabEFront.Controls.Add(Me.Label205)
        Me.tabEFront.Controls.Add(Me.Label206)
        Me.tabEFront.Controls.Add(Me.Label207)
        Me.tabEFront.Controls.Add(Me.Label208)
        Me.tabEFront.Controls.Add(Me.Label209)
        Me.tabEFront.Controls.Add(Me.Label210)
        Me.tabEFront.Controls.Add(Me.Label211)
        Me.tabEFront.Controls.Add(Me.Label212)
        Me.tabEFront.Controls.Add(Me.Label213)
        Me.tabEFront.Controls.Add(Me.Label214)
        Me.tabEFront.Controls.Add(Me.Label215)
        Me.tabEFront.Controls.Add(Me.Label216)
        Me.tabEFront.Controls.Add(Me.Label217)
        Me.tabEFront.Controls.Add(Me.Label218)
        Me.tabEFront.Controls.Add(Me.Label219)
        Me.tabEFront.Controls.Add(Me.Label220)
        Me.tabEFront.Controls.Add(Me.Label221)
        Me.tabEFront.Controls.Add(Me.Label222)
        Me.tabEFront.Controls.Add(Me.Label223)
        Me.tabEFront.Controls.Add(Me.Label224)
        Me.tabEFront.Controls.Add(Me.Label225)
        Me.tabEFront.Controls.Add(Me.Label226)
        Me.tabEFront.Controls.Add(Me.Label227)
        Me.tabEFront.Controls.Add(Me.Label228)
        Me.tabEFront.Controls.Add(Me.Label229)
        Me.tabEFront.Controls.Add(Me.Label230)
        Me.tabEFront.Controls.Add(Me.Label231)
        Me.tabEFront.Controls.Add(Me.Label232)
        Me.tabEFront.Controls.Add(Me.Label233)
        Me.tabEFront.Controls.Add(Me.cbEPA2)
        Me.tabEFront.Controls.Add(Me.Label234)
        Me.tabEFront.Controls.Add(Me.cbEPA5)
        Me.tabEFront.Controls.Add(Me.Label235)
        Me.tabEFront.Controls.Add(Me.cbEPA4)
        Me.tabEFront.Controls.Add(Me.Label236)
        Me.tabEFront.Controls.Add(Me.cbEPA3)
        Me.tabEFront.Controls.Add(Me.Label237)
        Me.tabEFront.Controls.Add(Me.cbEPA1)
        Me.tabEFront.Controls.Add(Me.Label238)
        Me.tabEFront.Controls.Add(Me.Label239)
        Me.tabEFront.Controls.Add(Me.Label240)
        Me.tabEFront.Controls.Add(Me.cbEPANOB)
        Me.tabEFront.Controls.Add(Me.Label241)
        Me.tabEFront.Controls.Add(Me.Label242)
        Me.tabEFront.Controls.Add(Me.Label243)
        Me.tabEFront.Controls.Add(Me.Label244)
        Me.tabEFront.Controls.Add(Me.Label245)
        Me.tabEFront.Controls.Add(Me.Label246)
        Me.tabEFront.Controls.Add(Me.Label247)
        Me.tabEFront.Controls.Add(Me.Label248)
        Me.tabEFront.Controls.Add(Me.Label249)
        Me.tabEFront.Controls.Add(Me.Label250)
        Me.tabEFront.Controls.Add(Me.Label251)
        Me.tabEFront.Controls.Add(Me.Label252)
        Me.tabEFront.Controls.Add(Me.Label253)
        Me.tabEFront.Controls.Add(Me.Label254)
        Me.tabEFront.Controls.Add(Me.Label255)
        Me.tabEFront.Controls.Add(Me.cbEMil2)
        Me.tabEFront.Controls.Add(Me.Label256)
        Me.tabEFront.Controls.Add(Me.cbEMil5)
        Me.tabEFront.Controls.Add(Me.Label257)
        Me.tabEFront.Controls.Add(Me.cbEMil4)
        Me.tabEFront.Controls.Add(Me.Label258)
        Me.tabEFront.Controls.Add(Me.cbEMil3)
        Me.tabEFront.Controls.Add(Me.Label259)
        Me.tabEFront.Controls.Add(Me.cbEMil1)
        Me.tabEFront.Controls.Add(Me.Label260)
        Me.tabEFront.Controls.Add(Me.Label261)
        Me.tabEFront.Controls.Add(Me.Label262)
        Me.tabEFront.Controls.Add(Me.cbEMilNOB)
        Me.tabEFront.Controls.Add(Me.Label263)
        Me.tabEFront.Controls.Add(Me.Label264)
        Me.tabEFront.Controls.Add(Me.Label265)
        Me.tabEFront.Controls.Add(Me.Label266)
        Me.tabEFront.Controls.Add(Me.Label267)
        Me.tabEFront.Controls.Add(Me.Label268)
        Me.tabEFront.Controls.Add(Me.Label269)
    End Sub

End Class
